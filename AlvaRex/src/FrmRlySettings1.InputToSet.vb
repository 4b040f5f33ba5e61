' Copies the relay input settings from the form's controls into the Ip1 to Ip4 fields, once for
' each input channel, so that the other code in the class can work with plain numbers. For each
' channel, the function index and the type choice are combined into one Func value. The two timer
' boxes become whole counts in hundredths. Checkbox states are set or cleared as single bits
' inside the Rst and Blk fields. Channels 3 and 4 are read only when BIGPANEL equals 1; otherwise
' their fields keep whatever values they held before.
Imports System

Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' These controls belong to input 4, whose values are read only inside the BIGPANEL branch of
    ''' Input_to_Set.
    ''' </summary>
    Friend WithEvents ctrIp4Type As System.Windows.Forms.ComboBox
    Friend WithEvents ctrIp4BlkThml As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp4AuxTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents ctrIp4RstThml As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp4TCSDly As System.Windows.Forms.NumericUpDown
    Friend WithEvents ctrIp4BlkEFHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp4BlkEFLow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp4RstTrip As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp4BlkIxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp4Func As System.Windows.Forms.ComboBox
    Friend WithEvents ctrIp4BlkIHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp4BlkILow As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Runs all four channels through the same steps in a fixed bit layout: Rst uses bits 0 to 1
    ''' and Blk uses bits 0 to 8. Each bit is changed by OR or AND on the existing field value, so
    ''' any bits outside these ranges keep the state they had before the call.
    ''' </summary>
    Private Sub Input_to_Set()

        'IP1-4Func
        Ip1Func = ctrIp1Func.SelectedIndex
        ' The type choice is stored as bit 7 (&H80) on top of the function index, so index 3 with
        ' a nonzero type gives 3 Or &H80 = &H83. Func is reassigned from SelectedIndex just above,
        ' so a type index of 0 needs no explicit clear.
        If ctrIp1Type.SelectedIndex <> 0 Then
            Ip1Func = (Ip1Func Or &H80UL)
        End If
        ' The NumericUpDown value is a Decimal scaled to hundredths; 1.25 becomes 125.
        ' Convert.ToUInt32 rounds half to even, so 2.345 gives 234.5, which becomes 234, and a
        ' negative result throws OverflowException.
        Ip1AuxTimer = Convert.ToUInt32(ctrIp1AuxTimer.Value * 100)
        Ip1TCSDly = Convert.ToUInt32(ctrIp1TCSDly.Value * 100)
        'IP1-4Rst
        If ctrIp1RstTrip.Checked = True Then
            ' Bit 0 of Rst follows the trip reset box and bit 1 follows the thermal reset box.
            Ip1Rst = (Ip1Rst Or &H1UL)
        Else
            ' The mask has every bit set except bit 0, so it clears only that bit and leaves the
            ' rest of Rst as it was.
            Ip1Rst = (Ip1Rst And &HFFFFFFFFFFFFFFFEUL)
        End If
        If ctrIp1RstThml.Checked = True Then
            Ip1Rst = (Ip1Rst Or &H2UL)
        Else
            Ip1Rst = (Ip1Rst And &HFFFFFFFFFFFFFFFDUL)
        End If
        'IP1-4Blk
        If ctrIp1BlkILow.Checked = True Then
            Ip1Blk = (Ip1Blk Or &H1UL)
        Else
            Ip1Blk = (Ip1Blk And &HFFFFFFFFFFFFFFFEUL)
        End If
        If ctrIp1BlkIHigh.Checked = True Then
            Ip1Blk = (Ip1Blk Or &H2UL)
        Else
            Ip1Blk = (Ip1Blk And &HFFFFFFFFFFFFFFFDUL)
        End If
        If ctrIp1BlkIxHigh.Checked = True Then
            Ip1Blk = (Ip1Blk Or &H4UL)
        Else
            Ip1Blk = (Ip1Blk And &HFFFFFFFFFFFFFFFBUL)
        End If
        If ctrIp1BlkEFLow.Checked = True Then
            Ip1Blk = (Ip1Blk Or &H8UL)
        Else
            Ip1Blk = (Ip1Blk And &HFFFFFFFFFFFFFFF7UL)
        End If
        If ctrIp1BlkEFHigh.Checked = True Then
            Ip1Blk = (Ip1Blk Or &H10UL)
        Else
            Ip1Blk = (Ip1Blk And &HFFFFFFFFFFFFFFEFUL)
        End If
        ' Bit 5 (&H20) has no Ip4 counterpart among the controls declared in this part of the
        ' class; ctrIp1BlkEFxHigh comes from elsewhere in the partial class.
        If ctrIp1BlkEFxHigh.Checked = True Then
            Ip1Blk = (Ip1Blk Or &H20UL)
        Else
            Ip1Blk = (Ip1Blk And &HFFFFFFFFFFFFFFDFUL)
        End If
        If ctrIp1BlkThml.Checked = True Then
            Ip1Blk = (Ip1Blk Or &H40UL)
        Else
            Ip1Blk = (Ip1Blk And &HFFFFFFFFFFFFFFBFUL)
        End If
        If ctrIp1BlkI2Low.Checked = True Then
            Ip1Blk = (Ip1Blk Or &H80UL)
        Else
            Ip1Blk = (Ip1Blk And &HFFFFFFFFFFFFFF7FUL)
        End If
        If ctrIp1BlkI2High.Checked = True Then
            Ip1Blk = (Ip1Blk Or &H100UL)
        Else
            ' This is the highest bit written (bit 8, &H100); every bit above it in Ip1Blk is left
            ' unchanged by this method.
            Ip1Blk = (Ip1Blk And &HFFFFFFFFFFFFFEFFUL)
        End If
        '----
        Ip2Func = ctrIp2Func.SelectedIndex
        ' Input 2 follows exactly the same layout as input 1, so a change to the bit layout has to
        ' be made in all four channel blocks.
        If ctrIp2Type.SelectedIndex <> 0 Then
            Ip2Func = (Ip2Func Or &H80UL)
        End If
        ' Uses the same hundredths scaling and the same rounding rule as input 1.
        Ip2AuxTimer = Convert.ToUInt32(ctrIp2AuxTimer.Value * 100)
        Ip2TCSDly = Convert.ToUInt32(ctrIp2TCSDly.Value * 100)
        'IP1-4Rst
        If ctrIp2RstTrip.Checked = True Then
            Ip2Rst = (Ip2Rst Or &H1UL)
        Else
            ' Clearing in the Else branch matters: without it, a box that was unchecked later
            ' would leave its bit set from an earlier call.
            Ip2Rst = (Ip2Rst And &HFFFFFFFFFFFFFFFEUL)
        End If
        If ctrIp2RstThml.Checked = True Then
            Ip2Rst = (Ip2Rst Or &H2UL)
        Else
            Ip2Rst = (Ip2Rst And &HFFFFFFFFFFFFFFFDUL)
        End If
        'IP1-4Blk
        If ctrIp2BlkILow.Checked = True Then
            Ip2Blk = (Ip2Blk Or &H1UL)
        Else
            Ip2Blk = (Ip2Blk And &HFFFFFFFFFFFFFFFEUL)
        End If
        If ctrIp2BlkIHigh.Checked = True Then
            Ip2Blk = (Ip2Blk Or &H2UL)
        Else
            Ip2Blk = (Ip2Blk And &HFFFFFFFFFFFFFFFDUL)
        End If
        If ctrIp2BlkIxHigh.Checked = True Then
            Ip2Blk = (Ip2Blk Or &H4UL)
        Else
            Ip2Blk = (Ip2Blk And &HFFFFFFFFFFFFFFFBUL)
        End If
        If ctrIp2BlkEFLow.Checked = True Then
            Ip2Blk = (Ip2Blk Or &H8UL)
        Else
            Ip2Blk = (Ip2Blk And &HFFFFFFFFFFFFFFF7UL)
        End If
        If ctrIp2BlkEFHigh.Checked = True Then
            Ip2Blk = (Ip2Blk Or &H10UL)
        Else
            Ip2Blk = (Ip2Blk And &HFFFFFFFFFFFFFFEFUL)
        End If
        If ctrIp2BlkEFxHigh.Checked = True Then
            Ip2Blk = (Ip2Blk Or &H20UL)
        Else
            Ip2Blk = (Ip2Blk And &HFFFFFFFFFFFFFFDFUL)
        End If
        If ctrIp2BlkThml.Checked = True Then
            Ip2Blk = (Ip2Blk Or &H40UL)
        Else
            Ip2Blk = (Ip2Blk And &HFFFFFFFFFFFFFFBFUL)
        End If
        If ctrIp2BlkI2Low.Checked = True Then
            Ip2Blk = (Ip2Blk Or &H80UL)
        Else
            Ip2Blk = (Ip2Blk And &HFFFFFFFFFFFFFF7FUL)
        End If
        If ctrIp2BlkI2High.Checked = True Then
            Ip2Blk = (Ip2Blk Or &H100UL)
        Else
            Ip2Blk = (Ip2Blk And &HFFFFFFFFFFFFFEFFUL)
        End If

        ' Inputs 3 and 4 exist only on the larger panel. When BIGPANEL is anything other than 1,
        ' Ip3 and Ip4 are not touched, so they keep their previous contents rather than being
        ' reset to zero.
        If BIGPANEL = 1 Then
            Ip3Func = ctrIp3Func.SelectedIndex
            If ctrIp3Type.SelectedIndex <> 0 Then
                Ip3Func = (Ip3Func Or &H80UL)
            End If
            ' Input 3 uses the same scaling: 0.5 becomes 50.
            Ip3AuxTimer = Convert.ToUInt32(ctrIp3AuxTimer.Value * 100)
            Ip3TCSDly = Convert.ToUInt32(ctrIp3TCSDly.Value * 100)
            'IP1-4Rst
            If ctrIp3RstTrip.Checked = True Then
                Ip3Rst = (Ip3Rst Or &H1UL)
            Else
                Ip3Rst = (Ip3Rst And &HFFFFFFFFFFFFFFFEUL)
            End If
            If ctrIp3RstThml.Checked = True Then
                Ip3Rst = (Ip3Rst Or &H2UL)
            Else
                Ip3Rst = (Ip3Rst And &HFFFFFFFFFFFFFFFDUL)
            End If
            'IP1-4Blk
            If ctrIp3BlkILow.Checked = True Then
                Ip3Blk = (Ip3Blk Or &H1UL)
            Else
                Ip3Blk = (Ip3Blk And &HFFFFFFFFFFFFFFFEUL)
            End If
            If ctrIp3BlkIHigh.Checked = True Then
                Ip3Blk = (Ip3Blk Or &H2UL)
            Else
                Ip3Blk = (Ip3Blk And &HFFFFFFFFFFFFFFFDUL)
            End If
            If ctrIp3BlkIxHigh.Checked = True Then
                Ip3Blk = (Ip3Blk Or &H4UL)
            Else
                Ip3Blk = (Ip3Blk And &HFFFFFFFFFFFFFFFBUL)
            End If
            If ctrIp3BlkEFLow.Checked = True Then
                Ip3Blk = (Ip3Blk Or &H8UL)
            Else
                Ip3Blk = (Ip3Blk And &HFFFFFFFFFFFFFFF7UL)
            End If
            ' EF high is bit 4 (&H10); the mask &HFFFFFFFFFFFFFFEF clears only that bit.
            If ctrIp3BlkEFHigh.Checked = True Then
                Ip3Blk = (Ip3Blk Or &H10UL)
            Else
                Ip3Blk = (Ip3Blk And &HFFFFFFFFFFFFFFEFUL)
            End If
            If ctrIp3BlkEFxHigh.Checked = True Then
                Ip3Blk = (Ip3Blk Or &H20UL)
            Else
                Ip3Blk = (Ip3Blk And &HFFFFFFFFFFFFFFDFUL)
            End If
            If ctrIp3BlkThml.Checked = True Then
                Ip3Blk = (Ip3Blk Or &H40UL)
            Else
                Ip3Blk = (Ip3Blk And &HFFFFFFFFFFFFFFBFUL)
            End If
            If ctrIp3BlkI2Low.Checked = True Then
                Ip3Blk = (Ip3Blk Or &H80UL)
            Else
                Ip3Blk = (Ip3Blk And &HFFFFFFFFFFFFFF7FUL)
            End If
            If ctrIp3BlkI2High.Checked = True Then
                Ip3Blk = (Ip3Blk Or &H100UL)
            Else
                Ip3Blk = (Ip3Blk And &HFFFFFFFFFFFFFEFFUL)
            End If
            '----
            Ip4Func = ctrIp4Func.SelectedIndex
            If ctrIp4Type.SelectedIndex <> 0 Then
                Ip4Func = (Ip4Func Or &H80UL)
            End If
            ' A value of 0 in either timer box stores 0.
            Ip4AuxTimer = Convert.ToUInt32(ctrIp4AuxTimer.Value * 100)
            Ip4TCSDly = Convert.ToUInt32(ctrIp4TCSDly.Value * 100)
            'IP1-4Rst
            If ctrIp4RstTrip.Checked = True Then
                Ip4Rst = (Ip4Rst Or &H1UL)
            Else
                Ip4Rst = (Ip4Rst And &HFFFFFFFFFFFFFFFEUL)
            End If
            If ctrIp4RstThml.Checked = True Then
                Ip4Rst = (Ip4Rst Or &H2UL)
            Else
                Ip4Rst = (Ip4Rst And &HFFFFFFFFFFFFFFFDUL)
            End If
            'IP1-4Blk
            If ctrIp4BlkILow.Checked = True Then
                Ip4Blk = (Ip4Blk Or &H1UL)
            Else
                Ip4Blk = (Ip4Blk And &HFFFFFFFFFFFFFFFEUL)
            End If
            If ctrIp4BlkIHigh.Checked = True Then
                Ip4Blk = (Ip4Blk Or &H2UL)
            Else
                Ip4Blk = (Ip4Blk And &HFFFFFFFFFFFFFFFDUL)
            End If
            If ctrIp4BlkIxHigh.Checked = True Then
                Ip4Blk = (Ip4Blk Or &H4UL)
            Else
                Ip4Blk = (Ip4Blk And &HFFFFFFFFFFFFFFFBUL)
            End If
            If ctrIp4BlkEFLow.Checked = True Then
                Ip4Blk = (Ip4Blk Or &H8UL)
            Else
                Ip4Blk = (Ip4Blk And &HFFFFFFFFFFFFFFF7UL)
            End If
            If ctrIp4BlkEFHigh.Checked = True Then
                Ip4Blk = (Ip4Blk Or &H10UL)
            Else
                Ip4Blk = (Ip4Blk And &HFFFFFFFFFFFFFFEFUL)
            End If
            If ctrIp4BlkEFxHigh.Checked = True Then
                Ip4Blk = (Ip4Blk Or &H20UL)
            Else
                Ip4Blk = (Ip4Blk And &HFFFFFFFFFFFFFFDFUL)
            End If
            ' The thermal block sits at bit 6 (&H40) for every channel, matching inputs 1 to 3.
            If ctrIp4BlkThml.Checked = True Then
                Ip4Blk = (Ip4Blk Or &H40UL)
            Else
                Ip4Blk = (Ip4Blk And &HFFFFFFFFFFFFFFBFUL)
            End If
            If ctrIp4BlkI2Low.Checked = True Then
                Ip4Blk = (Ip4Blk Or &H80UL)
            Else
                Ip4Blk = (Ip4Blk And &HFFFFFFFFFFFFFF7FUL)
            End If
            ' I2 high closes the Blk layout at bit 8 for input 4, the same as for the other three
            ' inputs.
            If ctrIp4BlkI2High.Checked = True Then
                Ip4Blk = (Ip4Blk Or &H100UL)
            Else
                Ip4Blk = (Ip4Blk And &HFFFFFFFFFFFFFEFFUL)
            End If

        End If

    End Sub

End Class
