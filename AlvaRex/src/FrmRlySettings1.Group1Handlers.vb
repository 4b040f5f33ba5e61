' Drives which inputs on the relay settings form are enabled, and controls how its numeric spin
' boxes step and format their values. Check boxes and delay-type combo boxes enable or disable the
' labels and fields of each protection setting. The ShowHide helpers choose between the
' curve-and-multiplier fields and the fixed-delay fields. Every spin box follows the same cycle:
' GotFocus selects its text, KeyPress raises the shared key_pressed flag, and ValueChanged passes
' the previous value, the new value and the increment to a stepping routine before saving the new
' value as the next previous value. The key_pressed flag tells the stepping routines whether a
' change came from typing or from the spin arrows, and those routines reset it.
Imports System
Imports System.IO.Ports

Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

#Region "EVENT HANDLERS - miscellaneous"

    ''' <summary>
    ''' Only the "Menu" choice lets the user pick the settings group here; every other choice greys
    ''' out the group selector and its label.
    ''' </summary>
    Private Sub ctrChangeGrp_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrChangeGrp.SelectedIndexChanged

        'If Menu is active, then enables the Settings frame
        If ctrChangeGrp.SelectedItem = "Menu" Then
            ctrSettingGrp.Enabled = True
            Label11.Enabled = True
        Else
            ctrSettingGrp.Enabled = False
            Label11.Enabled = False
        End If

    End Sub


    ''' <summary>
    ''' Enables the threshold and delay inputs and their labels only while the Yes option is
    ''' checked; unchecking greys them out but leaves their values as they are.
    ''' </summary>
    Private Sub ctrDmdYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrDmdYes.CheckedChanged

        If ctrDmdYes.Checked Then
            Label15.Enabled = True
            Me.ctrIdmdThreshold.Enabled = True
            Label17.Enabled = True
            Label14.Enabled = True
            Me.ctrtIdmdDly.Enabled = True
            Label18.Enabled = True
        Else
            Label15.Enabled = False
            Me.ctrIdmdThreshold.Enabled = False
            Label17.Enabled = False
            Label14.Enabled = False
            Me.ctrtIdmdDly.Enabled = False
            Label18.Enabled = False
        End If

    End Sub

#End Region

#Region "Event handlers design"

    ''' <summary>
    ''' Selecting the first five characters on focus means the first keystroke replaces the shown
    ''' number instead of inserting into it.
    ''' </summary>
    Private Sub ctrLCTPri_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrLCTPri.GotFocus
        ctrLCTPri.Select(0, 5)
    End Sub

    ''' <summary>
    ''' Marks the next ValueChanged as coming from the keyboard, so CTStep skips its jump around
    ''' 1000 and just clears the flag.
    ''' </summary>
    Private Sub ctrLCTPri_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrLCTPri.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' Order matters here: the step rules compare against LCTPri_old, so the old value must be
    ''' saved only after CTStep and StepRound have adjusted the value.
    ''' </summary>
    Private Sub ctrLCTPri_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrLCTPri.ValueChanged
        ' Value and Increment are properties passed ByRef, so Visual Basic copies whatever CTStep
        ' assigns back into the control after the call. A changed Value raises ValueChanged again,
        ' and this handler then runs nested while LCTPri_old still holds the earlier value.
        CTStep(LCTPri_old, ctrLCTPri.Value, ctrLCTPri.Increment)
        ' Snaps a value above 1000 to a multiple of 5; this matters mostly for typed entries,
        ' since arrow steps above 1000 already move by 5.
        StepRound(ctrLCTPri.Value)
        LCTPri_old = ctrLCTPri.Value
    End Sub

    Private Sub ctrECTPri_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrECTPri.GotFocus
        ctrECTPri.Select(0, 5)
    End Sub

    Private Sub ctrECTPri_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrECTPri.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrECTPri_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrECTPri.ValueChanged
        CTStep(ECTPri_old, ctrECTPri.Value, ctrECTPri.Increment)
        StepRound(ctrECTPri.Value)
        ECTPri_old = ctrECTPri.Value
    End Sub

    ''' <summary>
    ''' Uses two step sizes for a spin box: 1 up to 1000 and 5 above it. When an arrow click leaves
    ''' 1000, the new value is forced to 999 or 1005 so the control never lands on 1001 or 995.
    ''' Example: at 1000 with increment 1, clicking up gives 1001, which becomes 1005, and the
    ''' increment becomes 5. Clicking down from 1005 gives 1000, where the increment falls back to
    ''' 1, and the next click down gives 999.
    ''' </summary>
    Private Sub CTStep(ByVal old_value As Single, ByRef new_value As Single, ByRef step_size As Single)

        ' 1 when the value rose, 0 when it fell or stayed the same; used only to pick the step
        ' size at exactly 1000.
        Dim increasing As Integer

        If new_value > old_value Then
            increasing = 1
        Else
            increasing = 0
        End If

        ' Typed values are kept as typed; only arrow changes, where key_pressed is still 0, get
        ' the jump around 1000.
        If key_pressed = 0 Then
            ' The jump applies only when leaving exactly 1000, so moves within 1 to 999 or above
            ' 1000 are unaffected.
            If old_value = 1000 AndAlso new_value <> old_value Then
                ' Any value below 1000 reached from 1000 becomes 999, and any value above it
                ' becomes 1005, whatever the current increment produced.
                If new_value < 1000 Then
                    new_value = 999
                Else
                    new_value = 1005
                End If
            End If
        Else
            ' Clearing the flag here makes it last for one value change only, so later arrow
            ' clicks get the jump again.
            key_pressed = 0
        End If

        ' The increment is chosen from the adjusted value so the next arrow click steps correctly.
        ' At exactly 1000 the direction decides: arriving going up keeps 5, so the next up click
        ' reaches 1005; arriving going down sets 1, so the next down click reaches 999.
        If new_value > 1000 Then
            step_size = 5
        ElseIf new_value = 1000 Then
            If increasing = 1 Then
                step_size = 5
            Else
                step_size = 1
            End If
        Else
            step_size = 1
        End If

    End Sub

    ''' <summary>
    ''' Rounds values above 1000 to the nearest multiple of 5, rounding remainders below 3 down. For
    ''' example, 1007 has remainder 2 and becomes 1005, while 1008 has remainder 3 and becomes 1010.
    ''' Values of 1000 or less pass through unchanged.
    ''' </summary>
    Private Sub StepRound(ByRef new_value As Single)

        Dim remainder As Single

        ' The limit matches CTStep, so values at or below 1000 keep their step-of-1 precision.
        If new_value > 1000 Then
            ' Mod on a Single keeps any fraction, so 1002.5 has remainder 2.5 and is rounded down
            ' to 1000.
            remainder = new_value Mod 5
            If remainder < 3 Then
                new_value = new_value - remainder
            Else
                new_value = new_value + (5 - remainder)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Selects the first four characters so typing overwrites the current threshold.
    ''' </summary>
    Private Sub ctrIdmdThreshold_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIdmdThreshold.GotFocus
        ctrIdmdThreshold.Select(0, 4)
    End Sub

    Private Sub ctrIdmdThreshold_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIdmdThreshold.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' Same cycle as the CT handlers, but stepping is done by Global_Module.VarStep, and the number
    ''' of shown decimals is recalculated from the new value by DecimalPoint.
    ''' </summary>
    Private Sub ctrIdmdThreshold_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIdmdThreshold.ValueChanged
        VarStep(Idmd_old, ctrIdmdThreshold.Value, ctrIdmdThreshold.Increment)
        ' DecimalPlaces is set after stepping so it matches the value the control finally holds.
        ctrIdmdThreshold.DecimalPlaces = DecimalPoint(ctrIdmdThreshold.Value)
        ' Saved last so the next change is compared against the adjusted value rather than the raw
        ' one.
        Idmd_old = ctrIdmdThreshold.Value
    End Sub

    ''' <summary>
    ''' Passes the form's own key_pressed flag as the fourth argument, so the value, the increment
    ''' and the flag all go through the module routine and can be written back.
    ''' </summary>
    Private Sub VarStep(ByVal old_value As Single, ByRef new_value As Single, ByRef step_size As Single)
        Global_Module.VarStep(old_value, new_value, step_size, key_pressed)
    End Sub

    Private Sub ctrtIdmdDly_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrtIdmdDly.GotFocus
        ctrtIdmdDly.Select(0, 4)
    End Sub

    Private Sub ctrtIdmdDly_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrtIdmdDly.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' Same pattern for the delay box, which keeps its own previous value in IdmdDly_old.
    ''' </summary>
    Private Sub ctrtIdmdDly_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrtIdmdDly.ValueChanged
        VarStep(IdmdDly_old, ctrtIdmdDly.Value, ctrtIdmdDly.Increment)
        ctrtIdmdDly.DecimalPlaces = DecimalPoint(ctrtIdmdDly.Value)
        IdmdDly_old = ctrtIdmdDly.Value
    End Sub

    ''' <summary>
    ''' Two characters are selected here, against four for most other boxes; this box and
    ''' ctrTimeWindow have only a focus handler and take no part in stepping.
    ''' </summary>
    Private Sub ctrLCDOnTime_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrLCDOnTime.GotFocus
        ctrLCDOnTime.Select(0, 2)
    End Sub

    Private Sub ctrTimeWindow_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrTimeWindow.GotFocus
        ctrTimeWindow.Select(0, 4)
    End Sub

    ''' <summary>
    ''' Checking enables the threshold and delay-type inputs, then ShowHideILow_G1 decides which
    ''' delay layout to enable. Unchecking disables every dependent field, including both layouts,
    ''' whatever delay type is selected.
    ''' </summary>
    Private Sub ctrILowYes_G1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowYes_G1.CheckedChanged
        If ctrILowYes_G1.Checked Then
            Label62.Enabled = True
            ctrILowThreshold_G1.Enabled = True
            Label60.Enabled = True
            Label61.Enabled = True
            Me.ctrILowDlyType_G1.Enabled = True
            ' Called after the check box is already checked, so the guard in ShowHideILow_G1 lets
            ' it through.
            ShowHideILow_G1()
        Else
            Label62.Enabled = False
            ctrILowThreshold_G1.Enabled = False
            Label60.Enabled = False
            Label61.Enabled = False
            Me.ctrILowDlyType_G1.Enabled = False
            Label58.Enabled = False
            Me.ctrILowIDMTCurve_G1.Enabled = False
            Label57.Enabled = False
            Me.ctrILowTms_G1.Enabled = False
            Label56.Enabled = False
            Me.ctrILowDly_G1.Enabled = False
            Label48.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Delay type index 1 enables the curve and multiplier fields and disables the fixed delay; any
    ''' other index, including -1 for no selection, does the reverse.
    ''' </summary>
    Private Sub ShowHideILow_G1()
        ' Without this guard, changing the delay type while the feature is off would re-enable
        ' fields that the check box handler has greyed out.
        If Not ctrILowYes_G1.Checked Then
            Exit Sub
        End If

        If Me.ctrILowDlyType_G1.SelectedIndex = 1 Then
            Label58.Enabled = True
            Me.ctrILowIDMTCurve_G1.Enabled = True
            Label57.Enabled = True
            Me.ctrILowTms_G1.Enabled = True
            Label56.Enabled = False
            Me.ctrILowDly_G1.Enabled = False
            Label48.Enabled = False
        Else
            Label58.Enabled = False
            Me.ctrILowIDMTCurve_G1.Enabled = False
            Label57.Enabled = False
            Me.ctrILowTms_G1.Enabled = False
            Label56.Enabled = True
            Me.ctrILowDly_G1.Enabled = True
            Label48.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps the two delay layouts matched to the selected delay type whenever it changes.
    ''' </summary>
    Private Sub ctrILowDlyType_G1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowDlyType_G1.SelectedIndexChanged
        ShowHideILow_G1()
    End Sub

    ''' <summary>
    ''' Simple on/off feature with no delay-type choice, so both branches set the same fields to
    ''' opposite states.
    ''' </summary>
    Private Sub ctrIHighYes_G1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIHighYes_G1.CheckedChanged
        If ctrIHighYes_G1.Checked Then
            Label45.Enabled = True
            ctrIHighThreshold_G1.Enabled = True
            Label19.Enabled = True
            Label44.Enabled = True
            Me.ctrIHighDly_G1.Enabled = True
            Label38.Enabled = True
        Else
            Label45.Enabled = False
            ctrIHighThreshold_G1.Enabled = False
            Label19.Enabled = False
            Label44.Enabled = False
            Me.ctrIHighDly_G1.Enabled = False
            Label38.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Also enables a sample input, along with the threshold and delay fields and their labels.
    ''' </summary>
    Private Sub ctrIxHighYes_G1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIxHighYes_G1.CheckedChanged
        If ctrIxHighYes_G1.Checked Then
            Label43.Enabled = True
            Me.ctrIxHighSample_G1.Enabled = True
            Label42.Enabled = True
            ctrIxHighThreshold_G1.Enabled = True
            Label73.Enabled = True
            Label41.Enabled = True
            Me.ctrIxHighDly_G1.Enabled = True
            Label37.Enabled = True
        Else
            Label43.Enabled = False
            Me.ctrIxHighSample_G1.Enabled = False
            Label42.Enabled = False
            ctrIxHighThreshold_G1.Enabled = False
            Label73.Enabled = False
            Label41.Enabled = False
            Me.ctrIxHighDly_G1.Enabled = False
            Label37.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Follows the same enable-then-ShowHide pattern as ctrILowYes_G1, with ShowHideEFLow_G1
    ''' choosing the delay layout.
    ''' </summary>
    Private Sub ctrEFLowYes_G1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowYes_G1.CheckedChanged
        If ctrEFLowYes_G1.Checked Then
            Label86.Enabled = True
            ctrEFLowThreshold_G1.Enabled = True
            Label84.Enabled = True
            Label85.Enabled = True
            Me.ctrEFLowDlyType_G1.Enabled = True
            ' Runs after the Yes box is checked, so the helper's early exit does not fire.
            ShowHideEFLow_G1()
        Else
            Label86.Enabled = False
            ctrEFLowThreshold_G1.Enabled = False
            Label84.Enabled = False
            Label85.Enabled = False
            Me.ctrEFLowDlyType_G1.Enabled = False
            Label84.Enabled = False
            Me.ctrEFLowIDMTCurve_G1.Enabled = False
            Label83.Enabled = False
            Me.ctrEFLowTMS_G1.Enabled = False
            Label82.Enabled = False
            Me.ctrEFLowDly_G1.Enabled = False
            Label81.Enabled = False
            Label80.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Index 1 enables the curve and multiplier inputs and any other index enables the fixed delay;
    ''' the helper returns at once while the feature is unchecked.
    ''' </summary>
    Private Sub ShowHideEFLow_G1()
        If Not ctrEFLowYes_G1.Checked Then
            Exit Sub
        End If

        If Me.ctrEFLowDlyType_G1.SelectedIndex = 1 Then
            Label83.Enabled = True
            Me.ctrEFLowIDMTCurve_G1.Enabled = True
            Label82.Enabled = True
            Me.ctrEFLowTMS_G1.Enabled = True
            Label81.Enabled = False
            Me.ctrEFLowDly_G1.Enabled = False
            Label80.Enabled = False
        Else
            Label83.Enabled = False
            Me.ctrEFLowIDMTCurve_G1.Enabled = False
            Label82.Enabled = False
            Me.ctrEFLowTMS_G1.Enabled = False
            Label81.Enabled = True
            Me.ctrEFLowDly_G1.Enabled = True
            Label80.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Reapplies the EFLow delay layout each time the selected delay type changes.
    ''' </summary>
    Private Sub ctrEFLowDlyType_G1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowDlyType_G1.SelectedIndexChanged
        ShowHideEFLow_G1()
    End Sub

    ''' <summary>
    ''' Simple on/off group like ctrIHighYes_G1: threshold and delay with their labels, with no
    ''' delay-type choice.
    ''' </summary>
    Private Sub ctrEFHighYes_G1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFHighYes_G1.CheckedChanged
        If ctrEFHighYes_G1.Checked Then
            Label91.Enabled = True
            ctrEFHighThreshold_G1.Enabled = True
            Label88.Enabled = True
            Label90.Enabled = True
            Me.ctrEFHighDly_G1.Enabled = True
            Label89.Enabled = True
        Else
            Label91.Enabled = False
            ctrEFHighThreshold_G1.Enabled = False
            Label88.Enabled = False
            Label90.Enabled = False
            Me.ctrEFHighDly_G1.Enabled = False
            Label89.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for I2Low: the disable branch greys out both delay layouts, so neither stays
    ''' active while the feature is off.
    ''' </summary>
    Private Sub ctrI2LowYes_G1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2LowYes_G1.CheckedChanged
        If ctrI2LowYes_G1.Checked Then
            Label196.Enabled = True
            ctrI2LowThreshold_G1.Enabled = True
            Label194.Enabled = True
            Label195.Enabled = True
            Me.ctrI2LowDlyType_G1.Enabled = True
            ShowHideI2Low_G1()
        Else
            ctrI2LowThreshold_G1.Enabled = False
            Label196.Enabled = False
            Label195.Enabled = False
            Me.ctrI2LowDlyType_G1.Enabled = False
            Label193.Enabled = False
            Me.ctrI2LowIDMTCurve_G1.Enabled = False
            Label192.Enabled = False
            Me.ctrI2LowTMS_G1.Enabled = False
            Label191.Enabled = False
            Me.ctrI2LowDly_G1.Enabled = False
            Label194.Enabled = False
            Label189.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Uses the same guard and index-1 rule as the other ShowHide helpers.
    ''' </summary>
    Private Sub ShowHideI2Low_G1()
        If Not ctrI2LowYes_G1.Checked Then
            Exit Sub
        End If

        If Me.ctrI2LowDlyType_G1.SelectedIndex = 1 Then 'I2LowDlyType
            Label193.Enabled = True
            Me.ctrI2LowIDMTCurve_G1.Enabled = True
            Label192.Enabled = True
            Me.ctrI2LowTMS_G1.Enabled = True
            Label191.Enabled = False
            Me.ctrI2LowDly_G1.Enabled = False
            Label189.Enabled = False
        Else
            Label193.Enabled = False
            Me.ctrI2LowIDMTCurve_G1.Enabled = False
            Label192.Enabled = False
            Me.ctrI2LowTMS_G1.Enabled = False
            Label191.Enabled = True
            Me.ctrI2LowDly_G1.Enabled = True
            Label189.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Keeps the I2Low delay layout matched to the delay type, but only while the feature is
    ''' checked.
    ''' </summary>
    Private Sub ctrI2LowDlyType_G1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2LowDlyType_G1.SelectedIndexChanged
        ShowHideI2Low_G1()
    End Sub

    ''' <summary>
    ''' Simple on/off group: both branches set the threshold, delay and their labels to the same
    ''' state.
    ''' </summary>
    Private Sub ctrI2HighYes_G1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2HighYes_G1.CheckedChanged
        If ctrI2HighYes_G1.Checked Then
            Label198.Enabled = True
            ctrI2HighThreshold_G1.Enabled = True
            Label199.Enabled = True
            Label200.Enabled = True
            Me.ctrI2HighDly_G1.Enabled = True
            Label201.Enabled = True
        Else
            Label198.Enabled = False
            ctrI2HighThreshold_G1.Enabled = False
            Label199.Enabled = False
            Label200.Enabled = False
            Me.ctrI2HighDly_G1.Enabled = False
            Label201.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Largest group: enables or disables the threshold, T, k, trip and alarm inputs and all their
    ''' labels together, with no sub-choice.
    ''' </summary>
    Private Sub ctrThmlYes_G1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrThmlYes_G1.CheckedChanged
        If ctrThmlYes_G1.Checked Then
            Label98.Enabled = True
            Label93.Enabled = True
            ctrThmlThreshold_G1.Enabled = True
            Label78.Enabled = True
            Label79.Enabled = True
            Label100.Enabled = True
            Me.ctrThml_T_G1.Enabled = True
            Label96.Enabled = True
            Label77.Enabled = True
            Me.ctrThml_k_G1.Enabled = True
            Label101.Enabled = True
            Label76.Enabled = True
            Me.ctrThml_Trip_G1.Enabled = True
            Label95.Enabled = True
            Label97.Enabled = True
            Label75.Enabled = True
            Me.ctrThml_Alrm_G1.Enabled = True
            Label74.Enabled = True
        Else
            Label98.Enabled = False
            Label93.Enabled = False
            ctrThmlThreshold_G1.Enabled = False
            Label78.Enabled = False
            Label79.Enabled = False
            Label100.Enabled = False
            Me.ctrThml_T_G1.Enabled = False
            Label96.Enabled = False
            Label77.Enabled = False
            Me.ctrThml_k_G1.Enabled = False
            Label101.Enabled = False
            Label76.Enabled = False
            Me.ctrThml_Trip_G1.Enabled = False
            Label95.Enabled = False
            Label97.Enabled = False
            Label75.Enabled = False
            Me.ctrThml_Alrm_G1.Enabled = False
            Label74.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Each threshold and delay box from here on uses the same three handlers: select text on
    ''' focus, flag keystrokes, and on change step through VarStep, reset DecimalPlaces and save the
    ''' old value.
    ''' </summary>
    Private Sub ctrILowThreshold_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowThreshold_G1.GotFocus
        ctrILowThreshold_G1.Select(0, 4)
    End Sub

    Private Sub ctrILowThreshold_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrILowThreshold_G1.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' Each box has its own _old field, so a change in one spin box never affects the step
    ''' decisions of another.
    ''' </summary>
    Private Sub ctrILowThreshold_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowThreshold_G1.ValueChanged
        VarStep(ILowThreshold_G1_old, ctrILowThreshold_G1.Value, ctrILowThreshold_G1.Increment)
        ctrILowThreshold_G1.DecimalPlaces = DecimalPoint(ctrILowThreshold_G1.Value)
        ILowThreshold_G1_old = ctrILowThreshold_G1.Value
    End Sub

    Private Sub ctrILowTms_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowTms_G1.GotFocus
        ctrILowTms_G1.Select(0, 4)
    End Sub

    Private Sub ctrILowTms_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrILowTms_G1.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' The multiplier box follows the same VarStep cycle as the threshold, with ILowTms_G1_old
    ''' holding its previous value.
    ''' </summary>
    Private Sub ctrILowTms_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowTms_G1.ValueChanged
        VarStep(ILowTms_G1_old, ctrILowTms_G1.Value, ctrILowTms_G1.Increment)
        ctrILowTms_G1.DecimalPlaces = DecimalPoint(ctrILowTms_G1.Value)
        ILowTms_G1_old = ctrILowTms_G1.Value
    End Sub

    Private Sub ctrILowDly_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowDly_G1.GotFocus
        ctrILowDly_G1.Select(0, 4)
    End Sub

    Private Sub ctrILowDly_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrILowDly_G1.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrILowDly_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowDly_G1.ValueChanged
        VarStep(ILowDly_G1_old, ctrILowDly_G1.Value, ctrILowDly_G1.Increment)
        ctrILowDly_G1.DecimalPlaces = DecimalPoint(ctrILowDly_G1.Value)
        ILowDly_G1_old = ctrILowDly_G1.Value
    End Sub

    Private Sub ctrIHighThreshold_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIHighThreshold_G1.GotFocus
        ctrIHighThreshold_G1.Select(0, 4)
    End Sub

    Private Sub ctrIHighThreshold_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIHighThreshold_G1.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' Same cycle; the value written back by VarStep can raise ValueChanged again before
    ''' IHighThreshold_G1_old is updated.
    ''' </summary>
    Private Sub ctrIHighThreshold_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIHighThreshold_G1.ValueChanged
        VarStep(IHighThreshold_G1_old, ctrIHighThreshold_G1.Value, ctrIHighThreshold_G1.Increment)
        ctrIHighThreshold_G1.DecimalPlaces = DecimalPoint(ctrIHighThreshold_G1.Value)
        IHighThreshold_G1_old = ctrIHighThreshold_G1.Value
    End Sub

    Private Sub ctrIHighDly_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIHighDly_G1.GotFocus
        ctrIHighDly_G1.Select(0, 4)
    End Sub

    Private Sub ctrIHighDly_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIHighDly_G1.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrIHighDly_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIHighDly_G1.ValueChanged
        VarStep(IHighDly_G1_old, ctrIHighDly_G1.Value, ctrIHighDly_G1.Increment)
        ctrIHighDly_G1.DecimalPlaces = DecimalPoint(ctrIHighDly_G1.Value)
        IHighDly_G1_old = ctrIHighDly_G1.Value
    End Sub

    Private Sub ctrIxHighThreshold_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIxHighThreshold_G1.GotFocus
        ctrIxHighThreshold_G1.Select(0, 4)
    End Sub

    Private Sub ctrIxHighThreshold_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIxHighThreshold_G1.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' Same cycle for the Ix high-set threshold, tracked by IxHighThreshold_G1_old.
    ''' </summary>
    Private Sub ctrIxHighThreshold_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIxHighThreshold_G1.ValueChanged
        VarStep(IxHighThreshold_G1_old, ctrIxHighThreshold_G1.Value, ctrIxHighThreshold_G1.Increment)
        ctrIxHighThreshold_G1.DecimalPlaces = DecimalPoint(ctrIxHighThreshold_G1.Value)
        IxHighThreshold_G1_old = ctrIxHighThreshold_G1.Value
    End Sub

    Private Sub ctrIxHighDly_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIxHighDly_G1.GotFocus
        ctrIxHighDly_G1.Select(0, 4)
    End Sub

    Private Sub ctrIxHighDly_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIxHighDly_G1.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrIxHighDly_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIxHighDly_G1.ValueChanged
        VarStep(IxHighDly_G1_old, ctrIxHighDly_G1.Value, ctrIxHighDly_G1.Increment)
        ctrIxHighDly_G1.DecimalPlaces = DecimalPoint(ctrIxHighDly_G1.Value)
        IxHighDly_G1_old = ctrIxHighDly_G1.Value
    End Sub

    Private Sub ctrEFLowThreshold_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowThreshold_G1.GotFocus
        ctrEFLowThreshold_G1.Select(0, 4)
    End Sub

    Private Sub ctrEFLowThreshold_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrEFLowThreshold_G1.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' Same cycle for the EFLow threshold, tracked by EFLowThreshold_G1_old.
    ''' </summary>
    Private Sub ctrEFLowThreshold_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowThreshold_G1.ValueChanged
        VarStep(EFLowThreshold_G1_old, ctrEFLowThreshold_G1.Value, ctrEFLowThreshold_G1.Increment)
        ctrEFLowThreshold_G1.DecimalPlaces = DecimalPoint(ctrEFLowThreshold_G1.Value)
        EFLowThreshold_G1_old = ctrEFLowThreshold_G1.Value
    End Sub

    Private Sub ctrEFLowTMS_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowTMS_G1.GotFocus
        ctrEFLowTMS_G1.Select(0, 4)
    End Sub

    Private Sub ctrEFLowTMS_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrEFLowTMS_G1.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrEFLowTMS_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowTMS_G1.ValueChanged
        VarStep(EFLowTMS_G1_old, ctrEFLowTMS_G1.Value, ctrEFLowTMS_G1.Increment)
        ctrEFLowTMS_G1.DecimalPlaces = DecimalPoint(ctrEFLowTMS_G1.Value)
        EFLowTMS_G1_old = ctrEFLowTMS_G1.Value
    End Sub

    Private Sub ctrEFLowDly_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowDly_G1.GotFocus
        ctrEFLowDly_G1.Select(0, 4)
    End Sub

    Private Sub ctrEFLowDly_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrEFLowDly_G1.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrEFLowDly_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowDly_G1.ValueChanged
        VarStep(EFLowDly_G1_old, ctrEFLowDly_G1.Value, ctrEFLowDly_G1.Increment)
        ctrEFLowDly_G1.DecimalPlaces = DecimalPoint(ctrEFLowDly_G1.Value)
        EFLowDly_G1_old = ctrEFLowDly_G1.Value
    End Sub

    Private Sub ctrEFHighThreshold_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFHighThreshold_G1.GotFocus
        ctrEFHighThreshold_G1.Select(0, 4)
    End Sub

    Private Sub ctrEFHighThreshold_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrEFHighThreshold_G1.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrEFHighThreshold_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFHighThreshold_G1.ValueChanged
        ' Same cycle; saving the old value after DecimalPlaces keeps the next comparison on the
        ' stepped value.
        VarStep(EFHighThreshold_G1_old, Me.ctrEFHighThreshold_G1.Value, ctrEFHighThreshold_G1.Increment)
        ctrEFHighThreshold_G1.DecimalPlaces = DecimalPoint(ctrEFHighThreshold_G1.Value)
        EFHighThreshold_G1_old = ctrEFHighThreshold_G1.Value
    End Sub

    Private Sub ctrEFHighDly_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFHighDly_G1.GotFocus
        ctrEFHighDly_G1.Select(0, 4)
    End Sub

    Private Sub ctrEFHighDly_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrEFHighDly_G1.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' Same cycle for the EFHigh delay, tracked by EFHighDly_G1_old.
    ''' </summary>
    Private Sub ctrEFHighDly_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFHighDly_G1.ValueChanged
        VarStep(EFHighDly_G1_old, ctrEFHighDly_G1.Value, ctrEFHighDly_G1.Increment)
        ctrEFHighDly_G1.DecimalPlaces = DecimalPoint(ctrEFHighDly_G1.Value)
        EFHighDly_G1_old = ctrEFHighDly_G1.Value
    End Sub

    Private Sub ctrI2LowThreshold_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2LowThreshold_G1.GotFocus
        ctrI2LowThreshold_G1.Select(0, 4)
    End Sub

    Private Sub ctrI2LowThreshold_G1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrI2LowThreshold_G1.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' Same cycle; this box's previous value is kept in I2lowthreshold_old.
    ''' </summary>
    Private Sub ctrI2LowThreshold_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2LowThreshold_G1.ValueChanged
        VarStep(I2lowthreshold_old, ctrI2LowThreshold_G1.Value, ctrI2LowThreshold_G1.Increment)
        ctrI2LowThreshold_G1.DecimalPlaces = DecimalPoint(ctrI2LowThreshold_G1.Value)
        I2lowthreshold_old = ctrI2LowThreshold_G1.Value
    End Sub

    ''' <summary>
    ''' Selects the first four characters on focus so typing replaces the shown value.
    ''' </summary>
    Private Sub ctrI2LowTMS_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2LowTMS_G1.GotFocus
        ctrI2LowTMS_G1.Select(0, 4)
    End Sub

#End Region


End Class
