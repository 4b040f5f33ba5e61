' Event handlers for a settings form. Two function selectors (4 and 5) rebuild their panels. Each
' selector first hides every control it manages, then shows the set for the chosen index, sets the
' captions and resizes the group box. For the Group 2 elements, an enable checkbox switches the
' element's inputs on or off, and for elements with a delay type a helper picks curve-and-TMS or a
' fixed delay. Each numeric input runs the same three handlers: select text on focus, set the
' shared key_pressed flag on any key, and on change pass the value stored in its own _old field to
' VarStep.
Imports System.IO.Ports
Imports System.Math


Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

#Region "Operate Matrix2"
#Region "Operate Matrix 3"
    Private Sub ctrOp3CBFP_Dly_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrOp3CBFP_Dly.ValueChanged
        ' Same order as the other ValueChanged handlers: VarStep with the old value in Op3CBFP_Dly_old, then
        ' DecimalPlaces from the current value, then Op3CBFP_Dly_old updated last.
        VarStep(Op3CBFP_Dly_old, ctrOp3CBFP_Dly.Value, ctrOp3CBFP_Dly.Increment)
        ' DecimalPlaces is recomputed from the value just set on every change, so the precision
        ' shown follows whatever DecimalPoint returns for each new value.
        ctrOp3CBFP_Dly.DecimalPlaces = DecimalPoint(ctrOp3CBFP_Dly.Value)
        Op3CBFP_Dly_old = ctrOp3CBFP_Dly.Value
    End Sub
#End Region

#Region "Operate Matrix 4"
    ''' <summary>
    ''' Every case first calls ctrOp4_Invisible_all, so controls shown for the previous choice never
    ''' linger. Each case then shows only its own set and sets GroupBox28.Height to 40 more than the
    ''' Y of a chosen control. A SelectedIndex that matches no case, such as -1 when the selection
    ''' is cleared, leaves visibility, captions and height as they were.
    ''' </summary>
    Private Sub ctrOp4Func_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrOp4Func.SelectedIndexChanged
        Select Case ctrOp4Func.SelectedIndex
            Case 0 'Unused
                ctrOp4_Invisible_all()
                ' Nothing is shown, so the box shrinks to the label. For example, Label124 at Y 20
                ' gives a height of 60.
                GroupBox28.Height = Label124.Location.Y + 40
            Case 1 'Alarm
                ctrOp4_Invisible_all()
                Me.ctrOp4Aux1.Text = "Aux 1 (Alarm)"
                Me.ctrOp4Aux2.Text = "Aux 2 (Alarm)"
                Me.ctrOp4Thml.Text = "Thermal OL (Alarm)"
                ' ctrOp4_Visible_some shows the thirteen toggles shared with the Trip case. The
                ' lines that follow add the controls that appear only in Alarm.
                ctrOp4_Visible_some()
                ctrOp4TCS.Visible = True
                ctrOp4Dmd.Visible = True
                ' The height is measured from ctrOp4Dmd alone, and the four controls made visible
                ' after it play no part. Location does not depend on Visible, so this line can sit
                ' before or after the lines that show them.
                GroupBox28.Height = ctrOp4Dmd.Location.Y + 40
                ctrOp4CBClose.Visible = True
                ctrOp4CBFail.Visible = True
                ctrOp4RecloserBlock.Visible = True
                ctrOp4RecloserRun.Visible = True
                ' Called last, so the captions it writes are the final ones, including "Aux 1
                ' Alarm" and "Thermal OL Alarm" over the Aux and Thermal texts set at the top of
                ' this case.
                ctrOp4_Start_Text()
            Case 2 'Trip
                ctrOp4_Invisible_all()
                Me.ctrOp4Aux1.Text = "Aux 1"
                Me.ctrOp4Aux2.Text = "Aux 2"
                Me.ctrOp4Thml.Text = "Thermal OL"

                ctrOp4_Visible_some()
                ' ctrOp4Control is shown only for this index. Alarm shows TCS and Dmd instead.
                ctrOp4Control.Visible = True

                GroupBox28.Height = ctrOp4Control.Location.Y + 40
                ' Called last, so ctrOp4Aux1 ends as "tAux 1" rather than the "Aux 1" assigned
                ' above. Switching between Alarm and Trip always rewrites all eleven captions.
                ctrOp4_Trip_Text()
            ' Shows no toggles, only the reset input and the delay and include-aux inputs with
            ' their labels. No caption method runs, so the toggles keep the texts from the last
            ' Alarm or Trip choice while hidden.
            Case 3
                ctrOp4_Invisible_all()
                Label123.Visible = True
                ctrOp4Rst.Visible = True

                Label128.Visible = True
                ctrOp4CBFP_Dly.Visible = True
                Label127.Visible = True
                ctrOp4CBFP_InclAux.Visible = True

                GroupBox28.Height = ctrOp4CBFP_InclAux.Location.Y + 40
        End Select
    End Sub

    ''' <summary>
    ''' Hides every control that any case of the Op4 selector shows, so each case can show its set
    ''' without knowing the previous state. A control added to any case must also be added here, or
    ''' it stays visible after the selection changes.
    ''' </summary>
    Private Sub ctrOp4_Invisible_all()
        Label123.Visible = False
        ctrOp4Rst.Visible = False
        ctrOp4ILow.Visible = False
        ctrOp4IHigh.Visible = False
        ctrOp4IxHigh.Visible = False

        ctrOp4EFLow.Visible = False
        ctrOp4EFHigh.Visible = False
        ctrOp4EFxHigh.Visible = False

        ctrOp4Thml.Visible = False
        ctrOp4Aux1.Visible = False
        ctrOp4Aux2.Visible = False
        ctrOp4Control.Visible = False
        ctrOp4TCS.Visible = False
        ctrOp4Dmd.Visible = False

        Label128.Visible = False
        ctrOp4CBFP_Dly.Visible = False
        Label127.Visible = False
        ctrOp4CBFP_InclAux.Visible = False

        ctrOp4I2Low.Visible = False
        ctrOp4I2High.Visible = False

        ctrOp4CBClose.Visible = False
        ctrOp4CBFail.Visible = False
        ctrOp4RecloserBlock.Visible = False
        ctrOp4RecloserRun.Visible = False
    End Sub
    ''' <summary>
    ''' The thirteen toggles common to Alarm and Trip. TCS, Dmd, ctrOp4Control and the CB and
    ''' recloser toggles are left to the individual cases.
    ''' </summary>
    Private Sub ctrOp4_Visible_some()
        Label123.Visible = True
        ctrOp4Rst.Visible = True
        ctrOp4ILow.Visible = True
        ctrOp4IHigh.Visible = True
        ctrOp4IxHigh.Visible = True

        ctrOp4EFLow.Visible = True
        ctrOp4EFHigh.Visible = True
        ctrOp4EFxHigh.Visible = True
        ctrOp4Thml.Visible = True
        ctrOp4Aux1.Visible = True
        ctrOp4Aux2.Visible = True

        ctrOp4I2Low.Visible = True
        ctrOp4I2High.Visible = True
    End Sub
    ''' <summary>
    ''' Plain captions for the Alarm case. These are the same eleven controls that ctrOp4_Trip_Text
    ''' writes, so neither set leaves a caption from the other behind.
    ''' </summary>
    Private Sub ctrOp4_Start_Text()
        ctrOp4ILow.Text = "I>"
        ctrOp4IHigh.Text = "I>>"
        ctrOp4IxHigh.Text = "I>>>"
        ctrOp4EFLow.Text = "Io>"
        ctrOp4EFHigh.Text = "Io>>"
        ctrOp4EFxHigh.Text = "Io>>>"
        ctrOp4Thml.Text = "Thermal OL Alarm"
        ctrOp4Aux1.Text = "Aux 1 Alarm"
        ctrOp4Aux2.Text = "Aux 2 Alarm"
        ctrOp4I2Low.Text = "I2>"
        ctrOp4I2High.Text = "I2>>"
    End Sub
    ''' <summary>
    ''' Each caption gets a "t" prefix, except ctrOp4Thml, which reads "Thermal OL".
    ''' </summary>
    Private Sub ctrOp4_Trip_Text()
        ctrOp4ILow.Text = "tI>"
        ctrOp4IHigh.Text = "tI>>"
        ctrOp4IxHigh.Text = "tI>>>"
        ctrOp4EFLow.Text = "tIo>"
        ctrOp4EFHigh.Text = "tIo>>"
        ctrOp4EFxHigh.Text = "tIo>>>"
        ctrOp4Thml.Text = "Thermal OL"
        ctrOp4Aux1.Text = "tAux 1"
        ctrOp4Aux2.Text = "tAux 2"
        ctrOp4I2Low.Text = "tI2>"
        ctrOp4I2High.Text = "tI2>>"
    End Sub
    ''' <summary>
    ''' Selects the first four characters of the edit text, so typing replaces them. Any characters
    ''' past the fourth stay unselected.
    ''' </summary>
    Private Sub ctrOp4CBFP_Dly_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrOp4CBFP_Dly.GotFocus
        ctrOp4CBFP_Dly.Select(0, 4)
    End Sub
    Private Sub ctrOp4CBFP_Dly_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrOp4CBFP_Dly.KeyPress
        ' Sets the form-level key_pressed flag that every numeric input in this file shares. None
        ' of these handlers sets it back.
        key_pressed = 1
    End Sub
    Private Sub ctrOp4CBFP_Dly_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrOp4CBFP_Dly.ValueChanged
        ' VarStep is called before Op4CBFP_Dly_old is overwritten, so it gets this control's value from its
        ' previous change alongside the new value. If the assignment below moved above this call,
        ' both arguments would hold the new value.
        VarStep(Op4CBFP_Dly_old, ctrOp4CBFP_Dly.Value, ctrOp4CBFP_Dly.Increment)
        ctrOp4CBFP_Dly.DecimalPlaces = DecimalPoint(ctrOp4CBFP_Dly.Value)
        ' Each control keeps its own field for its last value (its name with _old). Sharing
        ' one field between two controls would give VarStep the other control's earlier value.
        Op4CBFP_Dly_old = ctrOp4CBFP_Dly.Value
    End Sub
#End Region

#Region "Operate Matrix 5"
    ''' <summary>
    ''' Same scheme as the Op4 selector, applied to the Op5 controls, GroupBox59 and the labels 328
    ''' to 331.
    ''' </summary>
    Private Sub ctrOp5Func_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrOp5Func.SelectedIndexChanged
        Select Case ctrOp5Func.SelectedIndex
            Case 0 'Unused
                ctrop5_Invisible_all()
                ' Collapses the box to Label331. For example, Label331 at Y 20 gives a height of
                ' 60.
                Me.GroupBox59.Height = Label331.Location.Y + 40
            Case 1 'Alarm
                ctrop5_Invisible_all()
                Me.ctrOp5Aux1.Text = "Aux 1 (Alarm)"
                Me.ctrOp5Aux2.Text = "Aux 2 (Alarm)"
                Me.ctrOp5Thml.Text = "Thermal OL (Alarm)"
                ctrop5_Visible_some()
                ctrOp5TCS.Visible = True
                Me.ctrOp5Dmd.Visible = True
                ' As in Op4, the height comes from ctrOp5Dmd, and the CB and recloser toggles
                ' shown after it play no part.
                Me.GroupBox59.Height = Me.ctrOp5Dmd.Location.Y + 40
                Me.ctrOp5CBClose.Visible = True
                Me.ctrOp5CBFail.Visible = True
                Me.ctrOp5RecloserBlock.Visible = True
                Me.ctrOp5RecloserRun.Visible = True
                ' Runs after the Aux and Thermal texts above, so its captions are the ones left on
                ' screen.
                ctrop5_Start_Text()
            Case 2 'Trip
                ctrop5_Invisible_all()
                Me.ctrOp5Aux1.Text = "Aux 1"
                Me.ctrOp5Aux2.Text = "Aux 2"
                Me.ctrOp5Thml.Text = "Thermal OL"

                ctrop5_Visible_some()
                Me.ctrOp5Control.Visible = True

                Me.GroupBox59.Height = Me.ctrOp5Control.Location.Y + 40
                ' Called last, so "tAux 1" and "tAux 2" replace "Aux 1" and "Aux 2".
                ctrop5_Trip_Text()
            ' Only the reset and delay inputs with their labels are shown. Toggle captions are not
            ' touched.
            Case 3
                ctrop5_Invisible_all()
                Me.Label330.Visible = True
                Me.ctrOp5Rst.Visible = True

                Me.Label329.Visible = True
                Me.ctrOp5CBFP_Dly.Visible = True
                Me.Label328.Visible = True
                Me.ctrOp5CBFP_InclAux.Visible = True

                Me.GroupBox59.Height = Me.ctrOp5CBFP_InclAux.Location.Y + 40
        End Select
    End Sub

    ''' <summary>
    ''' Hides every control the Op5 cases show. A control added to a case needs a matching line
    ''' here.
    ''' </summary>
    Private Sub ctrop5_Invisible_all()
        Label330.Visible = False
        ctrOp5Rst.Visible = False
        ctrOp5ILow.Visible = False
        ctrOp5IHigh.Visible = False
        ctrOp5IxHigh.Visible = False

        ctrOp5EFLow.Visible = False
        ctrOp5EFHigh.Visible = False
        ctrOp5EFxHigh.Visible = False

        ctrOp5Thml.Visible = False
        ctrOp5Aux1.Visible = False
        ctrOp5Aux2.Visible = False
        ctrOp5Control.Visible = False
        ctrOp5TCS.Visible = False
        ctrOp5Dmd.Visible = False

        Label329.Visible = False
        ctrOp5CBFP_Dly.Visible = False
        Label328.Visible = False
        ctrOp5CBFP_InclAux.Visible = False

        ctrOp5I2Low.Visible = False
        ctrOp5I2High.Visible = False

        ctrOp5CBClose.Visible = False
        ctrOp5CBFail.Visible = False
        ctrOp5RecloserBlock.Visible = False
        ctrOp5RecloserRun.Visible = False
    End Sub
    ''' <summary>
    ''' The thirteen toggles shared by Alarm and Trip for selector 5.
    ''' </summary>
    Private Sub ctrop5_Visible_some()
        Label330.Visible = True
        ctrOp5Rst.Visible = True
        ctrOp5ILow.Visible = True
        ctrOp5IHigh.Visible = True
        ctrOp5IxHigh.Visible = True


        ctrOp5EFLow.Visible = True
        ctrOp5EFHigh.Visible = True
        ctrOp5EFxHigh.Visible = True
        ctrOp5Thml.Visible = True
        ctrOp5Aux1.Visible = True
        ctrOp5Aux2.Visible = True
        ctrOp5I2Low.Visible = True
        ctrOp5I2High.Visible = True
    End Sub
    ''' <summary>
    ''' Alarm captions for the same eleven controls that ctrop5_Trip_Text writes.
    ''' </summary>
    Private Sub ctrop5_Start_Text()
        ctrOp5ILow.Text = "I>"
        ctrOp5IHigh.Text = "I>>"
        ctrOp5IxHigh.Text = "I>>>"
        ctrOp5EFLow.Text = "Io>"
        ctrOp5EFHigh.Text = "Io>>"
        ctrOp5EFxHigh.Text = "Io>>>"
        ctrOp5Thml.Text = "Thermal OL Alarm"
        ctrOp5Aux1.Text = "Aux 1 Alarm"
        ctrOp5Aux2.Text = "Aux 2 Alarm"
        ctrOp5I2Low.Text = "I2>"
        ctrOp5I2High.Text = "I2>>"
    End Sub
    ''' <summary>
    ''' Trip captions with the "t" prefix, except ctrOp5Thml.
    ''' </summary>
    Private Sub ctrop5_Trip_Text()
        ctrOp5ILow.Text = "tI>"
        ctrOp5IHigh.Text = "tI>>"
        ctrOp5IxHigh.Text = "tI>>>"
        ctrOp5EFLow.Text = "tIo>"
        ctrOp5EFHigh.Text = "tIo>>"
        ctrOp5EFxHigh.Text = "tIo>>>"
        ctrOp5Thml.Text = "Thermal OL"
        ctrOp5Aux1.Text = "tAux 1"
        ctrOp5Aux2.Text = "tAux 2"
        ctrOp5I2Low.Text = "tI2>"
        ctrOp5I2High.Text = "tI2>>"
    End Sub
    ''' <summary>
    ''' Selects the first four characters of the text so typing overwrites them.
    ''' </summary>
    Private Sub ctrOp5CBFP_Dly_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrOp5CBFP_Dly.GotFocus
        ctrOp5CBFP_Dly.Select(0, 4)
    End Sub
    Private Sub ctrOp5CBFP_Dly_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrOp5CBFP_Dly.KeyPress
        ' Sets the same shared key_pressed field as every other input.
        key_pressed = 1
    End Sub
    Private Sub ctrOp5CBFP_Dly_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrOp5CBFP_Dly.ValueChanged
        VarStep(Op5CBFP_Dly_old, ctrOp5CBFP_Dly.Value, ctrOp5CBFP_Dly.Increment)
        ' The precision is taken from the new value before Op5CBFP_Dly_old is overwritten on the
        ' next line.
        ctrOp5CBFP_Dly.DecimalPlaces = DecimalPoint(ctrOp5CBFP_Dly.Value)
        Op5CBFP_Dly_old = ctrOp5CBFP_Dly.Value
    End Sub
#End Region
#End Region

#Region "Group 2 FUnctions"

#Region "ctrILow_G2 part"
    ''' <summary>
    ''' Checking enables the threshold and the delay-type selector, then hands the curve or
    ''' fixed-delay choice to ShowHideILow_G2. Unchecking disables the element's controls.
    ''' </summary>
    Private Sub ctrILowYes_G2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowYes_G2.CheckedChanged
        If ctrILowYes_G2.Checked = True Then


            Label170.Enabled = True
            ctrILowThreshold_G2.Enabled = True
            Label168.Enabled = True
            Label169.Enabled = True
            ctrILowDlyType_G2.Enabled = True

            ' The checkbox is checked at this point, so the guard in ShowHideILow_G2 passes and
            ' the current delay type decides which inputs are enabled.
            ShowHideILow_G2()
        Else

            Label170.Enabled = False
            ctrILowThreshold_G2.Enabled = False
            Label168.Enabled = False
            Label169.Enabled = False
            ctrILowDlyType_G2.Enabled = False

            ' These dependents are disabled here directly because ShowHideILow_G2 returns at once
            ' when the box is unchecked and would leave them as they were.
            Label167.Enabled = False
            ctrILowIDMTCurve_G2.Enabled = False
            Label166.Enabled = False
            ctrILowTms_G2.Enabled = False
            Label165.Enabled = False
            ctrILowDly_G2.Enabled = False
            Label164.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Enables exactly one of two groups: the IDMT curve with TMS, or the fixed delay. It is called
    ''' from the checkbox and from the delay-type selector.
    ''' </summary>
    Private Sub ShowHideILow_G2()
        ' Without this guard, changing the delay type while the element is unchecked would
        ' re-enable inputs of a disabled element.
        If ctrILowYes_G2.Checked = False Then Exit Sub

        ' Only index 1 enables the curve and TMS. Every other index, including 0 and -1, enables
        ' the fixed delay. For example, index 0 leaves ctrILowDly_G2 enabled and ctrILowTms_G2
        ' disabled.
        If ctrILowDlyType_G2.SelectedIndex = 1 Then
            Label167.Enabled = True
            ctrILowIDMTCurve_G2.Enabled = True
            Label166.Enabled = True
            ctrILowTms_G2.Enabled = True
            Label165.Enabled = False
            ctrILowDly_G2.Enabled = False
            Label164.Enabled = False

        Else
            Label167.Enabled = False
            ctrILowIDMTCurve_G2.Enabled = False
            Label166.Enabled = False
            ctrILowTms_G2.Enabled = False
            Label165.Enabled = True
            ctrILowDly_G2.Enabled = True
            Label164.Enabled = True

        End If
    End Sub
    Private Sub ctrILowThreshold_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrILowThreshold_G2.GotFocus
        ' Selects the first four characters of the threshold text on focus.
        ctrILowThreshold_G2.Select(0, 4)
    End Sub
    Private Sub ctrILowThreshold_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrILowThreshold_G2.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' As in the other ValueChanged handlers, VarStep gets the stored old value, the new value and
    ''' the increment, in that order.
    ''' </summary>
    Private Sub ctrILowThreshold_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowThreshold_G2.ValueChanged
        VarStep(ILowThreshold_G2_old, ctrILowThreshold_G2.Value, ctrILowThreshold_G2.Increment)
        ' The precision shown is recomputed from the new threshold.
        ctrILowThreshold_G2.DecimalPlaces = DecimalPoint(ctrILowThreshold_G2.Value)
        ILowThreshold_G2_old = ctrILowThreshold_G2.Value
    End Sub
    ''' <summary>
    ''' Re-evaluates which delay inputs are enabled. ShowHideILow_G2 does nothing while the checkbox
    ''' is unchecked.
    ''' </summary>
    Private Sub ctrILowDlyType_G2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowDlyType_G2.SelectedIndexChanged
        ShowHideILow_G2()
    End Sub

    Private Sub ctrILowTms_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrILowTms_G2.GotFocus
        ctrILowTms_G2.Select(0, 4)
    End Sub
    Private Sub ctrILowTms_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrILowTms_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrILowTms_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowTms_G2.ValueChanged
        ' Uses ILowTms_G2_old as the earlier value. Each input has its own _old field.
        VarStep(ILowTms_G2_old, ctrILowTms_G2.Value, ctrILowTms_G2.Increment)
        ctrILowTms_G2.DecimalPlaces = DecimalPoint(ctrILowTms_G2.Value)
        ILowTms_G2_old = ctrILowTms_G2.Value
    End Sub

    Private Sub ctrILowDly_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrILowDly_G2.GotFocus
        ctrILowDly_G2.Select(0, 4)
    End Sub
    Private Sub ctrILowDly_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrILowDly_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrILowDly_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrILowDly_G2.ValueChanged
        ' Uses ILowDly_G2_old, which the line after next brings up to date for the next change.
        VarStep(ILowDly_G2_old, ctrILowDly_G2.Value, ctrILowDly_G2.Increment)
        ctrILowDly_G2.DecimalPlaces = DecimalPoint(ctrILowDly_G2.Value)
        ILowDly_G2_old = ctrILowDly_G2.Value
    End Sub
#End Region

#Region "ctrIHigh_G2 part"
    ''' <summary>
    ''' This element has no delay-type choice, so the checkbox switches all six of its controls
    ''' together. Both branches set the same list, which must stay in step when a control is added.
    ''' </summary>
    Private Sub ctrIHighYes_G2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIHighYes_G2.CheckedChanged
        If ctrIHighYes_G2.Checked = True Then


            Label175.Enabled = True
            ctrIHighThreshold_G2.Enabled = True
            Label172.Enabled = True
            Label174.Enabled = True
            ctrIHighDly_G2.Enabled = True
            Label173.Enabled = True
        Else

            Label175.Enabled = False
            ctrIHighThreshold_G2.Enabled = False
            Label172.Enabled = False
            Label174.Enabled = False
            ctrIHighDly_G2.Enabled = False
            Label173.Enabled = False
        End If
    End Sub
    Private Sub ctrIHighThreshold_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIHighThreshold_G2.GotFocus
        ctrIHighThreshold_G2.Select(0, 4)
    End Sub
    Private Sub ctrIHighThreshold_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIHighThreshold_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrIHighThreshold_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIHighThreshold_G2.ValueChanged
        ' Passes IHighThreshold_G2_old as the earlier value before it is replaced.
        VarStep(IHighThreshold_G2_old, ctrIHighThreshold_G2.Value, ctrIHighThreshold_G2.Increment)
        ctrIHighThreshold_G2.DecimalPlaces = DecimalPoint(ctrIHighThreshold_G2.Value)
        IHighThreshold_G2_old = ctrIHighThreshold_G2.Value
    End Sub

    Private Sub ctrIHighDly_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIHighDly_G2.GotFocus
        ctrIHighDly_G2.Select(0, 4)
    End Sub
    Private Sub ctrIHighDly_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIHighDly_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrIHighDly_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIHighDly_G2.ValueChanged
        ' The delay input follows the same VarStep, precision, then store order.
        VarStep(IHighDly_G2_old, ctrIHighDly_G2.Value, ctrIHighDly_G2.Increment)
        ctrIHighDly_G2.DecimalPlaces = DecimalPoint(ctrIHighDly_G2.Value)
        IHighDly_G2_old = ctrIHighDly_G2.Value
    End Sub
#End Region

#Region "ctrIxHigh_G2 part"
    ''' <summary>
    ''' Same all-together switching as the IHigh element, with eight controls, including
    ''' ctrIxHighSample_G2.
    ''' </summary>
    Private Sub ctrIxHighYes_G2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIxHighYes_G2.CheckedChanged
        If ctrIxHighYes_G2.Checked = True Then


            Label162.Enabled = True
            ctrIxHighSample_G2.Enabled = True
            Label161.Enabled = True
            ctrIxHighThreshold_G2.Enabled = True
            Label158.Enabled = True
            Label160.Enabled = True
            ctrIxHighDly_G2.Enabled = True
            Label159.Enabled = True
        Else

            Label162.Enabled = False
            ctrIxHighSample_G2.Enabled = False
            Label161.Enabled = False
            ctrIxHighThreshold_G2.Enabled = False
            Label158.Enabled = False
            Label160.Enabled = False
            ctrIxHighDly_G2.Enabled = False
            Label159.Enabled = False
        End If
    End Sub
    Private Sub ctrIxHighThreshold_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIxHighThreshold_G2.GotFocus
        ctrIxHighThreshold_G2.Select(0, 4)
    End Sub
    Private Sub ctrIxHighThreshold_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIxHighThreshold_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrIxHighThreshold_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIxHighThreshold_G2.ValueChanged
        ' VarStep gets IxHighThreshold_G2_old as the earlier value.
        VarStep(IxHighThreshold_G2_old, ctrIxHighThreshold_G2.Value, ctrIxHighThreshold_G2.Increment)
        ctrIxHighThreshold_G2.DecimalPlaces = DecimalPoint(ctrIxHighThreshold_G2.Value)
        IxHighThreshold_G2_old = ctrIxHighThreshold_G2.Value
    End Sub

    Private Sub ctrIxHighDly_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIxHighDly_G2.GotFocus
        ctrIxHighDly_G2.Select(0, 4)
    End Sub
    Private Sub ctrIxHighDly_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIxHighDly_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrIxHighDly_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrIxHighDly_G2.ValueChanged
        ' The delay input stores its own IxHighDly_G2_old.
        VarStep(IxHighDly_G2_old, ctrIxHighDly_G2.Value, ctrIxHighDly_G2.Increment)
        ctrIxHighDly_G2.DecimalPlaces = DecimalPoint(ctrIxHighDly_G2.Value)
        IxHighDly_G2_old = ctrIxHighDly_G2.Value
    End Sub
#End Region

#Region "ctrEFLow part"
    ''' <summary>
    ''' Same shape as the ILow checkbox: enable the threshold and delay type, then let
    ''' ShowHideEFLow_G2 pick curve or delay.
    ''' </summary>
    Private Sub ctrEFLowYes_G2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowYes_G2.CheckedChanged
        If ctrEFLowYes_G2.Checked = True Then


            Label151.Enabled = True
            ctrEFLowThreshold_G2.Enabled = True
            Label149.Enabled = True
            Label150.Enabled = True
            ctrEFLowDlyType_G2.Enabled = True

            ShowHideEFLow_G2()
        Else

            Label151.Enabled = False
            ctrEFLowThreshold_G2.Enabled = False
            Label149.Enabled = False
            Label150.Enabled = False
            ctrEFLowDlyType_G2.Enabled = False

            ' Disabled directly because ShowHideEFLow_G2 exits early while unchecked.
            Label148.Enabled = False
            ctrEFLowIDMTCurve_G2.Enabled = False
            Label147.Enabled = False
            ctrEFLowTms_G2.Enabled = False
            Label146.Enabled = False
            ctrEFLowDly_G2.Enabled = False
            Label145.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Enables either the IDMT curve with TMS or the fixed delay for this element. Its guard keeps
    ''' a disabled element's inputs off.
    ''' </summary>
    Private Sub ShowHideEFLow_G2()
        If ctrEFLowYes_G2.Checked = False Then Exit Sub

        ' Index 1 selects the curve and TMS. Any other index, such as 0 or -1, selects the fixed
        ' delay.
        If ctrEFLowDlyType_G2.SelectedIndex = 1 Then
            Label148.Enabled = True
            ctrEFLowIDMTCurve_G2.Enabled = True
            Label147.Enabled = True
            ctrEFLowTms_G2.Enabled = True
            Label146.Enabled = False
            ctrEFLowDly_G2.Enabled = False
            Label145.Enabled = False

        Else
            Label148.Enabled = False
            ctrEFLowIDMTCurve_G2.Enabled = False
            Label147.Enabled = False
            ctrEFLowTms_G2.Enabled = False
            Label146.Enabled = True
            ctrEFLowDly_G2.Enabled = True
            Label145.Enabled = True

        End If
    End Sub
    Private Sub ctrEFLowThreshold_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrEFLowThreshold_G2.GotFocus
        ctrEFLowThreshold_G2.Select(0, 4)
    End Sub
    Private Sub ctrEFLowThreshold_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrEFLowThreshold_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrEFLowThreshold_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowThreshold_G2.ValueChanged
        ' EFLowThreshold_G2_old supplies the earlier value to VarStep.
        VarStep(EFLowThreshold_G2_old, ctrEFLowThreshold_G2.Value, ctrEFLowThreshold_G2.Increment)
        ctrEFLowThreshold_G2.DecimalPlaces = DecimalPoint(ctrEFLowThreshold_G2.Value)
        EFLowThreshold_G2_old = ctrEFLowThreshold_G2.Value
    End Sub
    ''' <summary>
    ''' Called on every delay-type change. Without the checkbox checked it changes nothing.
    ''' </summary>
    Private Sub ctrEFLowDlyType_G2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowDlyType_G2.SelectedIndexChanged
        ShowHideEFLow_G2()
    End Sub

    Private Sub ctrEFLowTms_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrEFLowTms_G2.GotFocus
        ctrEFLowTms_G2.Select(0, 4)
    End Sub
    Private Sub ctrEFLowTms_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrEFLowTms_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrEFLowTms_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowTms_G2.ValueChanged
        ' Uses EFLowTms_G2_old, stored after the precision is set.
        VarStep(EFLowTms_G2_old, ctrEFLowTms_G2.Value, ctrEFLowTms_G2.Increment)
        ctrEFLowTms_G2.DecimalPlaces = DecimalPoint(ctrEFLowTms_G2.Value)
        EFLowTms_G2_old = ctrEFLowTms_G2.Value
    End Sub

    Private Sub ctrEFLowDly_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrEFLowDly_G2.GotFocus
        ctrEFLowDly_G2.Select(0, 4)
    End Sub
    Private Sub ctrEFLowDly_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrEFLowDly_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrEFLowDly_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFLowDly_G2.ValueChanged
        ' Uses EFLowDly_G2_old as the earlier value.
        VarStep(EFLowDly_G2_old, ctrEFLowDly_G2.Value, ctrEFLowDly_G2.Increment)
        ctrEFLowDly_G2.DecimalPlaces = DecimalPoint(ctrEFLowDly_G2.Value)
        EFLowDly_G2_old = ctrEFLowDly_G2.Value
    End Sub
#End Region

#Region "ctrEFHigh part"
    ''' <summary>
    ''' No delay-type choice here, so the six controls are enabled or disabled together, with both
    ''' branches covering the same list.
    ''' </summary>
    Private Sub ctrEFHighYes_G2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFHighYes_G2.CheckedChanged
        If ctrEFHighYes_G2.Checked = True Then


            Label156.Enabled = True
            ctrEFHighThreshold_G2.Enabled = True
            Label153.Enabled = True
            Label155.Enabled = True
            ctrEFHighDly_G2.Enabled = True
            Label154.Enabled = True
        Else

            Label156.Enabled = False
            ctrEFHighThreshold_G2.Enabled = False
            Label153.Enabled = False
            Label155.Enabled = False
            ctrEFHighDly_G2.Enabled = False
            Label154.Enabled = False
        End If
    End Sub
#End Region

#Region "ctrI2Low part"
    ''' <summary>
    ''' Same pattern as the ILow and EFLow checkboxes, using the I2Low controls and labels 203 to
    ''' 209.
    ''' </summary>
    Private Sub ctrI2LowYes_G2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2LowYes_G2.CheckedChanged
        If ctrI2LowYes_G2.Checked = True Then


            Label209.Enabled = True
            ctrI2LowThreshold_G2.Enabled = True
            Label207.Enabled = True
            Label208.Enabled = True
            ctrI2LowDlyType_G2.Enabled = True

            ' The checkbox is checked here, so ShowHideI2Low_G2 applies the current delay type.
            ShowHideI2Low_G2()
        Else

            Label209.Enabled = False
            ctrI2LowThreshold_G2.Enabled = False
            Label207.Enabled = False
            Label208.Enabled = False
            ctrI2LowDlyType_G2.Enabled = False

            ' Switched off here because ShowHideI2Low_G2 returns without action when unchecked.
            Label206.Enabled = False
            ctrI2LowIDMTCurve_G2.Enabled = False
            Label205.Enabled = False
            ctrI2LowTMS_G2.Enabled = False
            Label204.Enabled = False
            ctrI2LowDly_G2.Enabled = False
            Label203.Enabled = False
        End If
    End Sub
    Private Sub ShowHideI2Low_G2()
        If ctrI2LowYes_G2.Checked = False Then Exit Sub

        ' Index 1 enables ctrI2LowIDMTCurve_G2 and ctrI2LowTMS_G2. Any other index enables
        ' ctrI2LowDly_G2 instead.
        If ctrI2LowDlyType_G2.SelectedIndex = 1 Then
            Label206.Enabled = True
            ctrI2LowIDMTCurve_G2.Enabled = True
            Label205.Enabled = True
            ctrI2LowTMS_G2.Enabled = True
            Label204.Enabled = False
            ctrI2LowDly_G2.Enabled = False
            Label203.Enabled = False

        Else
            Label206.Enabled = False
            ctrI2LowIDMTCurve_G2.Enabled = False
            Label205.Enabled = False
            ctrI2LowTMS_G2.Enabled = False
            Label204.Enabled = True
            ctrI2LowDly_G2.Enabled = True
            Label203.Enabled = True

        End If
    End Sub
    ''' <summary>
    ''' Keeps the curve and fixed-delay inputs in line with the new delay type while the element is
    ''' checked.
    ''' </summary>
    Private Sub ctrI2LowDlyType_G2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2LowDlyType_G2.SelectedIndexChanged
        ShowHideI2Low_G2()
    End Sub

    Private Sub ctrI2LowThreshold_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2LowThreshold_G2.GotFocus
        ' Selects the first four characters of the threshold text on focus.
        ctrI2LowThreshold_G2.Select(0, 4)
    End Sub
    Private Sub ctrI2LowThreshold_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrI2LowThreshold_G2.KeyPress
        ' Sets the shared key_pressed flag on any key in the threshold input.
        key_pressed = 1
    End Sub
#End Region

#End Region
End Class
