Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    'Sub to take the Output settings and put them in a form where they can more easily be saved to the relay settings file
    Private Sub Output_to_Set()
        ' The "No" box is stored with inverted sense: checked gives IRFYesNo = 0, unchecked gives
        ' 1.
        If ctrIRFNo.Checked = True Then
            ' Both branches assign, so IRFYesNo is fully rewritten on each call. Unlike the LinkN
            ' words below, it carries nothing over from its earlier value.
            IRFYesNo = 0
        Else
            IRFYesNo = 1
        End If
        ' SelectedIndex is -1 when no item is selected, and that -1 is stored unchanged in Op1Rst.
        Op1Rst = ctrOp1Rst.SelectedIndex
        ' Each LinkN word is updated bit by bit: a checked box ORs its bit in, an unchecked box
        ' ANDs it out, and all other bits keep their earlier values. Layout: bit 0 (1) ILow, 1 (2)
        ' IHigh, 2 (4) IxHigh, 3 (8) EFLow, 4 (16) EFHigh, 5 (32) EFxHigh, 6 (64) Thml, 7 (128)
        ' Aux1, 8 (256) Aux2, 9 (512) TCS, 10 (1024) Dmd, 11 (2048) Control, 12 (4096) I2Low, 13
        ' (8192) I2High. Bits 14 and up are never touched here.
        If (ctrOp1ILow.Checked = True) Then
            ' Setting a bit with Or has no effect if the bit is already set. If Op1Link is 6
            ' (IHigh and IxHigh) and ILow is checked, it becomes 7, and a second call with the
            ' same boxes leaves it at 7.
            Op1Link = Op1Link Or 1UL
        Else
            ' Each clear mask is the 64-bit complement of the bit it drops. FFFFFFFFFFFFFFFE is
            ' Not 1UL, and FFFFFFFFFFFFFFFB is Not 4UL, so only that one bit changes.
            Op1Link = Op1Link And &HFFFFFFFFFFFFFFFEUL
        End If
        ' Worked step: with Op1Link at 7 and IHigh unchecked, 7 And &HFFFFFFFFFFFFFFFD gives 5, so
        ' ILow and IxHigh stay set and only bit 1 drops.
        If (ctrOp1IHigh.Checked = True) Then
            Op1Link = Op1Link Or 2UL
        Else
            Op1Link = Op1Link And &HFFFFFFFFFFFFFFFDUL
        End If
        ' Each If block touches a different bit, so the order of these blocks does not change the
        ' result. Any new element needs its own bit value and the matching complement mask, paired
        ' the same way in both branches.
        If (ctrOp1IxHigh.Checked = True) Then
            Op1Link = Op1Link Or 4UL
        Else
            Op1Link = Op1Link And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrOp1EFLow.Checked = True) Then
            Op1Link = Op1Link Or 8UL
        Else
            Op1Link = Op1Link And &HFFFFFFFFFFFFFFF7UL
        End If
        If (ctrOp1EFHigh.Checked = True) Then
            ' For EFHigh, the low byte of the mask is &HEF, which is 255 minus 16. An Op1Link of
            ' 31 with this box unchecked becomes 15.
            Op1Link = Op1Link Or 16UL
        Else
            Op1Link = Op1Link And &HFFFFFFFFFFFFFFEFUL
        End If
        If (ctrOp1EFxHigh.Checked = True) Then
            Op1Link = Op1Link Or 32UL
        Else
            Op1Link = Op1Link And &HFFFFFFFFFFFFFFDFUL
        End If
        ' Thml's mask &HBF clears only the 64 bit. With the box unchecked, a low byte of 127
        ' becomes 63.
        If (ctrOp1Thml.Checked = True) Then
            Op1Link = Op1Link Or 64UL
        Else
            Op1Link = Op1Link And &HFFFFFFFFFFFFFFBFUL
        End If
        If (ctrOp1Aux1.Checked = True) Then
            Op1Link = Op1Link Or 128UL
        Else
            Op1Link = Op1Link And &HFFFFFFFFFFFFFF7FUL
        End If
        If (ctrOp1Aux2.Checked = True) Then
            Op1Link = Op1Link Or 256UL
        Else
            Op1Link = Op1Link And &HFFFFFFFFFFFFFEFFUL
        End If
        ' Op1 has no TCS or Dmd boxes, so bits 9 (512) and 10 (1024) of Op1Link are left as they
        ' were. Op1 also gets no Func, Link2 or breaker-fail values in this method.
        If (ctrOp1Control.Checked = True) Then
            ' Control jumps from 256 straight to 2048. If Op1Link held 1536 before the call and no
            ' Op1 box is checked, the result is 1536, not 0, because bits 9 and 10 are never
            ' cleared for output 1.
            Op1Link = Op1Link Or 2048UL
        Else
            Op1Link = Op1Link And &HFFFFFFFFFFFFF7FFUL
        End If
        If (ctrOp1I2Low.Checked = True) Then
            Op1Link = Op1Link Or 4096UL
        Else
            Op1Link = Op1Link And &HFFFFFFFFFFFFEFFFUL
        End If
        ' I2High at 8192 is the highest bit written for any LinkN. With all twelve Op1 boxes
        ' checked and bits 9 and 10 previously clear, the low 14 bits of Op1Link total 16383 minus
        ' 1536, which is 14847.
        If (ctrOp1I2High.Checked = True) Then
            Op1Link = Op1Link Or 8192UL
        Else
            Op1Link = Op1Link And &HFFFFFFFFFFFFDFFFUL
        End If
        ' Outputs 2 to 5 use the same bit for each element as Op1 and also set bits 9 and 10. A
        ' given element therefore sits at the same bit in every LinkN word.
        Op2Func = ctrOp2Func.SelectedIndex
        ' Like Op1Rst, Op2Func and Op2Rst take the raw SelectedIndex. The stored number is the
        ' item's position in the list, counted from 0, and -1 when nothing is chosen.
        Op2Rst = ctrOp2Rst.SelectedIndex
        ' Op2Link is rebuilt here in the same bit order as Op1Link. With all fourteen Op2 boxes
        ' checked, its low 14 bits become 16383 (&H3FFF).
        If (ctrOp2ILow.Checked = True) Then
            Op2Link = Op2Link Or 1UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFFFFEUL
        End If
        If (ctrOp2IHigh.Checked = True) Then
            Op2Link = Op2Link Or 2UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFFFFDUL
        End If
        If (ctrOp2IxHigh.Checked = True) Then
            Op2Link = Op2Link Or 4UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrOp2EFLow.Checked = True) Then
            Op2Link = Op2Link Or 8UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFFFF7UL
        End If
        If (ctrOp2EFHigh.Checked = True) Then
            Op2Link = Op2Link Or 16UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFFFEFUL
        End If
        If (ctrOp2EFxHigh.Checked = True) Then
            Op2Link = Op2Link Or 32UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFFFDFUL
        End If
        If (ctrOp2Thml.Checked = True) Then
            Op2Link = Op2Link Or 64UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFFFBFUL
        End If
        If (ctrOp2Aux1.Checked = True) Then
            Op2Link = Op2Link Or 128UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFFF7FUL
        End If
        If (ctrOp2Aux2.Checked = True) Then
            Op2Link = Op2Link Or 256UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFFEFFUL
        End If
        ' Example: an Op2Link of 1536 with TCS unchecked and Dmd checked becomes 1024. The &HFDFF
        ' mask removes 512 and nothing else.
        If (ctrOp2TCS.Checked = True) Then
            Op2Link = Op2Link Or 512UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFFDFFUL
        End If
        If (ctrOp2Dmd.Checked = True) Then
            Op2Link = Op2Link Or 1024UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFFBFFUL
        End If
        If (ctrOp2Control.Checked = True) Then
            Op2Link = Op2Link Or 2048UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFF7FFUL
        End If
        ' I2Low's mask &HEFFF is the 4096 bit cleared. With I2Low and I2High both checked, the top
        ' two of the fourteen bits add 12288.
        If (ctrOp2I2Low.Checked = True) Then
            Op2Link = Op2Link Or 4096UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFEFFFUL
        End If
        If (ctrOp2I2High.Checked = True) Then
            Op2Link = Op2Link Or 8192UL
        Else
            Op2Link = Op2Link And &HFFFFFFFFFFFFDFFFUL
        End If
        ' Link2 is a separate word: bit 0 (1) CBClose, bit 1 (2) CBFail, bit 2 (4) RecloserRun,
        ' bit 3 (8) RecloserBlock. Bits 4 and up keep their earlier values.
        If (ctrOp2CBClose.Checked = True) Then
            ' Op2Link2 starts its own bits again at 1, so the value 1 here means CBClose, not
            ' ILow. Writing a Link2 flag into the Link word, or the reverse, would land it on an
            ' unrelated element.
            Op2Link2 = Op2Link2 Or 1UL
        Else
            Op2Link2 = Op2Link2 And &HFFFFFFFFFFFFFFFEUL
        End If
        ' With CBClose and CBFail checked and both recloser boxes clear, the low four bits of
        ' Op2Link2 read 3.
        If (ctrOp2CBFail.Checked = True) Then
            Op2Link2 = Op2Link2 Or 2UL
        Else
            Op2Link2 = Op2Link2 And &HFFFFFFFFFFFFFFFDUL
        End If
        ' RecloserRun is bit 2. With CBClose set and only this box also checked, Op2Link2's low
        ' four bits read 5.
        If (ctrOp2RecloserRun.Checked = True) Then
            Op2Link2 = Op2Link2 Or 4UL
        Else
            Op2Link2 = Op2Link2 And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrOp2RecloserBlock.Checked = True) Then
            Op2Link2 = Op2Link2 Or 8UL
        Else
            Op2Link2 = Op2Link2 And &HFFFFFFFFFFFFFFF7UL
        End If
        ' The delay is scaled by 100 before it is stored. A control value of 0.25 becomes 25, and
        ' 1.5 becomes 150.
        Op2CBFP_Dly = ctrOp2CBFP_Dly.Value * 100
        ' The include-aux choice is stored as the number 1 or 0, not as a Boolean.
        If ctrOp2CBFP_InclAux.Checked = True Then
            ' Both branches assign, so this field never keeps a value from a previous call.
            Op2CBFP_InclAux = 1
        Else
            Op2CBFP_InclAux = 0
        End If
        ' Output 3 repeats output 2's sequence exactly: the Func and Rst indexes, the fourteen
        ' Link bits, the four Link2 bits, the scaled delay and the include-aux number.
        Op3Func = ctrOp3Func.SelectedIndex
        Op3Rst = ctrOp3Rst.SelectedIndex
        If (ctrOp3ILow.Checked = True) Then
            Op3Link = Op3Link Or 1UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFFFFEUL
        End If
        If (ctrOp3IHigh.Checked = True) Then
            Op3Link = Op3Link Or 2UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFFFFDUL
        End If
        If (ctrOp3IxHigh.Checked = True) Then
            Op3Link = Op3Link Or 4UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrOp3EFLow.Checked = True) Then
            Op3Link = Op3Link Or 8UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFFFF7UL
        End If
        If (ctrOp3EFHigh.Checked = True) Then
            Op3Link = Op3Link Or 16UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFFFEFUL
        End If
        If (ctrOp3EFxHigh.Checked = True) Then
            Op3Link = Op3Link Or 32UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFFFDFUL
        End If
        ' Example: an Op3Link of 64 with Thml unchecked and every other Op3 box checked ends with
        ' low 14 bits of 16319, which is 16383 minus 64.
        If (ctrOp3Thml.Checked = True) Then
            Op3Link = Op3Link Or 64UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFFFBFUL
        End If
        If (ctrOp3Aux1.Checked = True) Then
            Op3Link = Op3Link Or 128UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFFF7FUL
        End If
        If (ctrOp3Aux2.Checked = True) Then
            Op3Link = Op3Link Or 256UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFFEFFUL
        End If
        If (ctrOp3TCS.Checked = True) Then
            Op3Link = Op3Link Or 512UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFFDFFUL
        End If
        If (ctrOp3Dmd.Checked = True) Then
            Op3Link = Op3Link Or 1024UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFFBFFUL
        End If
        If (ctrOp3Control.Checked = True) Then
            Op3Link = Op3Link Or 2048UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFF7FFUL
        End If
        If (ctrOp3I2Low.Checked = True) Then
            Op3Link = Op3Link Or 4096UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFEFFFUL
        End If
        If (ctrOp3I2High.Checked = True) Then
            Op3Link = Op3Link Or 8192UL
        Else
            Op3Link = Op3Link And &HFFFFFFFFFFFFDFFFUL
        End If
        ' Op3Link2 uses the same four-bit layout as Op2Link2. With only RecloserBlock checked, its
        ' low four bits read 8.
        If (ctrOp3CBClose.Checked = True) Then
            Op3Link2 = Op3Link2 Or 1UL
        Else
            Op3Link2 = Op3Link2 And &HFFFFFFFFFFFFFFFEUL
        End If
        If (ctrOp3CBFail.Checked = True) Then
            Op3Link2 = Op3Link2 Or 2UL
        Else
            Op3Link2 = Op3Link2 And &HFFFFFFFFFFFFFFFDUL
        End If
        If (ctrOp3RecloserRun.Checked = True) Then
            Op3Link2 = Op3Link2 Or 4UL
        Else
            Op3Link2 = Op3Link2 And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrOp3RecloserBlock.Checked = True) Then
            Op3Link2 = Op3Link2 Or 8UL
        Else
            Op3Link2 = Op3Link2 And &HFFFFFFFFFFFFFFF7UL
        End If
        ' The same scaling by 100 applies here as for output 2.
        Op3CBFP_Dly = ctrOp3CBFP_Dly.Value * 100
        ' Stored as 1 or 0, the same as for output 2, and rewritten on every call.
        If ctrOp3CBFP_InclAux.Checked = True Then
            Op3CBFP_InclAux = 1
        Else
            Op3CBFP_InclAux = 0
        End If
        ' Output 4 is read on every call, like outputs 2 and 3. Only output 5 below depends on
        ' BIGPANEL.
        Op4Func = ctrOp4Func.SelectedIndex
        Op4Rst = ctrOp4Rst.SelectedIndex
        If (ctrOp4ILow.Checked = True) Then
            Op4Link = Op4Link Or 1UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFFFFEUL
        End If
        If (ctrOp4IHigh.Checked = True) Then
            Op4Link = Op4Link Or 2UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFFFFDUL
        End If
        If (ctrOp4IxHigh.Checked = True) Then
            Op4Link = Op4Link Or 4UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrOp4EFLow.Checked = True) Then
            Op4Link = Op4Link Or 8UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFFFF7UL
        End If
        If (ctrOp4EFHigh.Checked = True) Then
            Op4Link = Op4Link Or 16UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFFFEFUL
        End If
        If (ctrOp4EFxHigh.Checked = True) Then
            Op4Link = Op4Link Or 32UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFFFDFUL
        End If
        If (ctrOp4Thml.Checked = True) Then
            Op4Link = Op4Link Or 64UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFFFBFUL
        End If
        If (ctrOp4Aux1.Checked = True) Then
            Op4Link = Op4Link Or 128UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFFF7FUL
        End If
        If (ctrOp4Aux2.Checked = True) Then
            Op4Link = Op4Link Or 256UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFFEFFUL
        End If
        If (ctrOp4TCS.Checked = True) Then
            Op4Link = Op4Link Or 512UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFFDFFUL
        End If
        ' Dmd is bit 10. With only Control and Dmd checked among the Op4 boxes, Op4Link's low 14
        ' bits become 3072.
        If (ctrOp4Dmd.Checked = True) Then
            Op4Link = Op4Link Or 1024UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFFBFFUL
        End If
        If (ctrOp4Control.Checked = True) Then
            Op4Link = Op4Link Or 2048UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFF7FFUL
        End If
        If (ctrOp4I2Low.Checked = True) Then
            Op4Link = Op4Link Or 4096UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFEFFFUL
        End If
        If (ctrOp4I2High.Checked = True) Then
            Op4Link = Op4Link Or 8192UL
        Else
            Op4Link = Op4Link And &HFFFFFFFFFFFFDFFFUL
        End If
        If (ctrOp4CBClose.Checked = True) Then
            Op4Link2 = Op4Link2 Or 1UL
        Else
            Op4Link2 = Op4Link2 And &HFFFFFFFFFFFFFFFEUL
        End If
        If (ctrOp4CBFail.Checked = True) Then
            Op4Link2 = Op4Link2 Or 2UL
        Else
            Op4Link2 = Op4Link2 And &HFFFFFFFFFFFFFFFDUL
        End If
        If (ctrOp4RecloserRun.Checked = True) Then
            Op4Link2 = Op4Link2 Or 4UL
        Else
            Op4Link2 = Op4Link2 And &HFFFFFFFFFFFFFFFBUL
        End If
        If (ctrOp4RecloserBlock.Checked = True) Then
            Op4Link2 = Op4Link2 Or 8UL
        Else
            Op4Link2 = Op4Link2 And &HFFFFFFFFFFFFFFF7UL
        End If
        ' This uses the same times-100 scaling as outputs 2 and 3, so a control value of 0.1 is
        ' stored as 10.
        Op4CBFP_Dly = ctrOp4CBFP_Dly.Value * 100
        If ctrOp4CBFP_InclAux.Checked = True Then
            Op4CBFP_InclAux = 1
        Else
            Op4CBFP_InclAux = 0
        End If
        ' Output 5 is read only when BIGPANEL is 1. Otherwise none of its controls are read, and
        ' all Op5 fields keep the values they had before this call.
        If BIGPANEL = 1 Then
            ' Everything inside this If matches output 4 field for field, using the Op5 names. Any
            ' new output-5 control must be read inside this block, or it will be ignored whenever
            ' BIGPANEL is not 1.
            Op5Func = ctrOp5Func.SelectedIndex
            Op5Rst = ctrOp5Rst.SelectedIndex
            If (ctrOp5ILow.Checked = True) Then
                Op5Link = Op5Link Or 1UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFFFFEUL
            End If
            If (ctrOp5IHigh.Checked = True) Then
                Op5Link = Op5Link Or 2UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFFFFDUL
            End If
            If (ctrOp5IxHigh.Checked = True) Then
                Op5Link = Op5Link Or 4UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFFFFBUL
            End If
            If (ctrOp5EFLow.Checked = True) Then
                Op5Link = Op5Link Or 8UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFFFF7UL
            End If
            If (ctrOp5EFHigh.Checked = True) Then
                Op5Link = Op5Link Or 16UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFFFEFUL
            End If
            If (ctrOp5EFxHigh.Checked = True) Then
                Op5Link = Op5Link Or 32UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFFFDFUL
            End If
            If (ctrOp5Thml.Checked = True) Then
                Op5Link = Op5Link Or 64UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFFFBFUL
            End If
            If (ctrOp5Aux1.Checked = True) Then
                Op5Link = Op5Link Or 128UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFFF7FUL
            End If
            If (ctrOp5Aux2.Checked = True) Then
                Op5Link = Op5Link Or 256UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFFEFFUL
            End If
            ' Example: an Op5Link of 0 with only the TCS box checked becomes 512. Bits above 13
            ' stay as they were, as for the other outputs.
            If (ctrOp5TCS.Checked = True) Then
                Op5Link = Op5Link Or 512UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFFDFFUL
            End If
            If (ctrOp5Dmd.Checked = True) Then
                Op5Link = Op5Link Or 1024UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFFBFFUL
            End If
            If (ctrOp5Control.Checked = True) Then
                Op5Link = Op5Link Or 2048UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFF7FFUL
            End If
            If (ctrOp5I2Low.Checked = True) Then
                Op5Link = Op5Link Or 4096UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFEFFFUL
            End If
            If (ctrOp5I2High.Checked = True) Then
                Op5Link = Op5Link Or 8192UL
            Else
                Op5Link = Op5Link And &HFFFFFFFFFFFFDFFFUL
            End If
            ' Op5Link2 follows the same four-bit Link2 layout as outputs 2 to 4.
            If (ctrOp5CBClose.Checked = True) Then
                Op5Link2 = Op5Link2 Or 1UL
            Else
                Op5Link2 = Op5Link2 And &HFFFFFFFFFFFFFFFEUL
            End If
            If (ctrOp5CBFail.Checked = True) Then
                Op5Link2 = Op5Link2 Or 2UL
            Else
                Op5Link2 = Op5Link2 And &HFFFFFFFFFFFFFFFDUL
            End If
            If (ctrOp5RecloserRun.Checked = True) Then
                Op5Link2 = Op5Link2 Or 4UL
            Else
                Op5Link2 = Op5Link2 And &HFFFFFFFFFFFFFFFBUL
            End If
            ' RecloserBlock is bit 3, and its mask &HF7 clears only the 8 bit. With all four Link2
            ' boxes checked, the low four bits read 15.
            If (ctrOp5RecloserBlock.Checked = True) Then
                Op5Link2 = Op5Link2 Or 8UL
            Else
                Op5Link2 = Op5Link2 And &HFFFFFFFFFFFFFFF7UL
            End If
            ' The same scaling by 100 applies here as for outputs 2 to 4.
            Op5CBFP_Dly = ctrOp5CBFP_Dly.Value * 100
            If ctrOp5CBFP_InclAux.Checked = True Then
                Op5CBFP_InclAux = 1
            Else
                Op5CBFP_InclAux = 0
            End If
        End If
    End Sub

    ''' <summary>
    ''' This menu item only closes the form. It does not call Output_to_Set, so control changes are
    ''' not packed into the flag values here.
    ''' </summary>
    Private Sub ToolStripMenuItem15_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem15.Click
        ' Close raises FormClosing and FormClosed. A form opened with Show is then disposed, which
        ' raises the Disposed event handled below, while a form opened with ShowDialog is only
        ' hidden.
        Me.Close()
    End Sub

    ''' <summary>
    ''' The handler body is empty, so disposal runs no extra code. Every field this class set
    ''' earlier keeps its last value.
    ''' </summary>
    Private Sub FrmRlySettings1_Disposed(sender As Object, e As EventArgs) Handles Me.Disposed

    End Sub

End Class
