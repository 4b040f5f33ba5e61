' Event handlers for the auto-reclose, temperature and circuit-breaker-failure parts of the relay
' settings form. Checkbox handlers turn whole blocks of labels and numeric boxes on or off for
' protection groups 1 and 2, and each numeric box has its own handlers. On focus, a box highlights
' its leading characters. On a keystroke, it sets the shared key_pressed field to 1. On a value
' change, it runs VarStep, resizes DecimalPlaces and keeps the value in its own _old field. The
' write button asks for confirmation, stops auto-update, opens SerialPort1, sends the group-2
' page-2 settings with the buttons disabled, and closes the port.
Imports System.IO.Ports
Imports Microsoft.VisualBasic.FileIO
Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

#Region " 4_AUTO RECLOSE pg88a"

    ''' <summary>
    ''' Runs only when ctrARYes_G1 actually changes its Checked state, so at form load the group-1
    ''' controls keep whatever Enabled state the designer gave them until the box is toggled.
    ''' </summary>
    Private Sub ctrARYes_G1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARYes_G1.CheckedChanged
        ' The True branch enables the group-1 delay, reclaim, inhibit and cycle boxes along with
        ' their labels. The Else branch disables the same controls in the same order. A control
        ' added to one branch and not the other stays stuck in one state.
        If ctrARYes_G1.Checked = True Then
            Label291.Enabled = True
            ctrARtD1_G1.Enabled = True
            Label290.Enabled = True
            Label289.Enabled = True
            ctrARtD2_G1.Enabled = True
            Label288.Enabled = True
            Label287.Enabled = True
            ctrARtD3_G1.Enabled = True
            Label286.Enabled = True
            Label285.Enabled = True
            ctrARtD4_G1.Enabled = True
            Label284.Enabled = True
            Label283.Enabled = True
            ' Reclaim and inhibit time boxes are switched with the delays, so their ValueChanged
            ' handlers below can still run through code even while disabled.
            ctrARReclaimTime_G1.Enabled = True
            Label282.Enabled = True
            Label281.Enabled = True
            ctrARInhibitTime_G1.Enabled = True
            Label280.Enabled = True
            Label279.Enabled = True
            ctrARPhaseCyc_G1.Enabled = True
            Label278.Enabled = True
            ctrAREarthCyc_G1.Enabled = True
            Label276.Enabled = True
            Label275.Enabled = True
            Label274.Enabled = True
            Label273.Enabled = True
            Label272.Enabled = True
            Label277.Enabled = True
            Label271.Enabled = True
            Label270.Enabled = True
            Label269.Enabled = True
            Label268.Enabled = True
            Label267.Enabled = True
            Label266.Enabled = True
            Label265.Enabled = True
            ctrARtILowCyc4_G1.Enabled = True
            ctrARtILowCyc3_G1.Enabled = True
            ctrARtILowCyc2_G1.Enabled = True
            ctrARtILowCyc1_G1.Enabled = True
            ctrARtIHighCyc4_G1.Enabled = True
            ctrARtIHighCyc3_G1.Enabled = True
            ctrARtIHighCyc2_G1.Enabled = True
            ctrARtIHighCyc1_G1.Enabled = True
            ctrARtIxHighCyc4_G1.Enabled = True
            ctrARtIxHighCyc3_G1.Enabled = True
            ctrARtIxHighCyc2_G1.Enabled = True
            ctrARtIxHighCyc1_G1.Enabled = True
            ctrARtEFLowCyc4_G1.Enabled = True
            ctrARtEFLowCyc3_G1.Enabled = True
            ctrARtEFLowCyc2_G1.Enabled = True
            ctrARtEFLowCyc1_G1.Enabled = True
            ctrARtEFHighCyc4_G1.Enabled = True
            ctrARtEFHighCyc3_G1.Enabled = True
            ctrARtEFHighCyc2_G1.Enabled = True
            ctrARtEFHighCyc1_G1.Enabled = True
            ctrARtEFxHighCyc4_G1.Enabled = True
            ctrARtEFxHighCyc3_G1.Enabled = True
            ctrARtEFxHighCyc2_G1.Enabled = True
            ctrARtEFxHighCyc1_G1.Enabled = True
            ctrARtAux1Cyc4_G1.Enabled = True
            ctrARtAux1Cyc3_G1.Enabled = True
            ctrARtAux1Cyc2_G1.Enabled = True
            ctrARtAux1Cyc1_G1.Enabled = True
            ctrARtAux2Cyc4_G1.Enabled = True
            ctrARtAux2Cyc3_G1.Enabled = True
            ctrARtAux2Cyc2_G1.Enabled = True
            ctrARtAux2Cyc1_G1.Enabled = True
            ' These four labels are switched together with the cycle boxes, so they follow the
            ' checkbox in the same way as the rest of the block.
            Label307.Enabled = True
            Label248.Enabled = True
            Label249.Enabled = True
            Label250.Enabled = True
        Else
            ' Disabling greys the boxes but leaves their Value untouched, so ticking the checkbox
            ' again brings back the previous numbers.
            Label291.Enabled = False
            ctrARtD1_G1.Enabled = False
            Label290.Enabled = False
            Label289.Enabled = False
            ctrARtD2_G1.Enabled = False
            Label288.Enabled = False
            Label287.Enabled = False
            ctrARtD3_G1.Enabled = False
            Label286.Enabled = False
            Label285.Enabled = False
            ctrARtD4_G1.Enabled = False
            Label284.Enabled = False
            Label283.Enabled = False
            ctrARReclaimTime_G1.Enabled = False
            Label282.Enabled = False
            Label281.Enabled = False
            ctrARInhibitTime_G1.Enabled = False
            Label280.Enabled = False
            Label279.Enabled = False
            ctrARPhaseCyc_G1.Enabled = False
            Label278.Enabled = False
            ctrAREarthCyc_G1.Enabled = False
            Label276.Enabled = False
            Label275.Enabled = False
            Label274.Enabled = False
            Label273.Enabled = False
            Label272.Enabled = False
            Label277.Enabled = False
            Label271.Enabled = False
            Label270.Enabled = False
            Label269.Enabled = False
            Label268.Enabled = False
            Label267.Enabled = False
            Label266.Enabled = False
            Label265.Enabled = False
            ctrARtILowCyc4_G1.Enabled = False
            ctrARtILowCyc3_G1.Enabled = False
            ctrARtILowCyc2_G1.Enabled = False
            ctrARtILowCyc1_G1.Enabled = False
            ctrARtIHighCyc4_G1.Enabled = False
            ctrARtIHighCyc3_G1.Enabled = False
            ctrARtIHighCyc2_G1.Enabled = False
            ctrARtIHighCyc1_G1.Enabled = False
            ctrARtIxHighCyc4_G1.Enabled = False
            ctrARtIxHighCyc3_G1.Enabled = False
            ctrARtIxHighCyc2_G1.Enabled = False
            ctrARtIxHighCyc1_G1.Enabled = False
            ctrARtEFLowCyc4_G1.Enabled = False
            ctrARtEFLowCyc3_G1.Enabled = False
            ctrARtEFLowCyc2_G1.Enabled = False
            ctrARtEFLowCyc1_G1.Enabled = False
            ctrARtEFHighCyc4_G1.Enabled = False
            ctrARtEFHighCyc3_G1.Enabled = False
            ctrARtEFHighCyc2_G1.Enabled = False
            ctrARtEFHighCyc1_G1.Enabled = False
            ctrARtEFxHighCyc4_G1.Enabled = False
            ctrARtEFxHighCyc3_G1.Enabled = False
            ctrARtEFxHighCyc2_G1.Enabled = False
            ctrARtEFxHighCyc1_G1.Enabled = False
            ctrARtAux1Cyc4_G1.Enabled = False
            ctrARtAux1Cyc3_G1.Enabled = False
            ctrARtAux1Cyc2_G1.Enabled = False
            ctrARtAux1Cyc1_G1.Enabled = False
            ctrARtAux2Cyc4_G1.Enabled = False
            ctrARtAux2Cyc3_G1.Enabled = False
            ctrARtAux2Cyc2_G1.Enabled = False
            ctrARtAux2Cyc1_G1.Enabled = False
            Label307.Enabled = False
            Label248.Enabled = False
            Label249.Enabled = False
            Label250.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Group-2 counterpart of the group-1 handler. It covers the same kinds of boxes with _G2
    ''' names, but its label numbers differ: Label253 onward, plus Label308 to Label311. So a label
    ''' added to the group-2 page must be added here in both branches, not in the group-1 handler.
    ''' </summary>
    Private Sub ctrARYes_G2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARYes_G2.CheckedChanged
        ' As in group 1, the True and Else lists must name the same controls, or a control ends up
        ' enabled or disabled permanently after the first toggle.
        If ctrARYes_G2.Checked = True Then
            Label253.Enabled = True
            ctrARtD1_G2.Enabled = True
            Label296.Enabled = True
            Label295.Enabled = True
            ctrARtD2_G2.Enabled = True
            Label293.Enabled = True
            Label264.Enabled = True
            ctrARtD3_G2.Enabled = True
            Label263.Enabled = True
            Label261.Enabled = True
            ctrARtD4_G2.Enabled = True
            Label260.Enabled = True
            Label259.Enabled = True
            ctrARReclaimTime_G2.Enabled = True
            Label258.Enabled = True
            Label256.Enabled = True
            ctrARInhibitTime_G2.Enabled = True
            Label255.Enabled = True
            Label254.Enabled = True
            ctrARPhaseCyc_G2.Enabled = True
            Label252.Enabled = True
            ctrAREarthCyc_G2.Enabled = True
            Label251.Enabled = True
            Label299.Enabled = True
            Label302.Enabled = True
            Label303.Enabled = True
            Label304.Enabled = True
            Label306.Enabled = True
            Label300.Enabled = True
            Label305.Enabled = True
            Label301.Enabled = True
            Label297.Enabled = True
            Label294.Enabled = True
            Label262.Enabled = True
            Label257.Enabled = True
            ' The group-2 cycle boxes are listed in the same eight rows of four as group 1, each
            ' from cycle 4 down to cycle 1.
            ctrARtILowCyc4_G2.Enabled = True
            ctrARtILowCyc3_G2.Enabled = True
            ctrARtILowCyc2_G2.Enabled = True
            ctrARtILowCyc1_G2.Enabled = True
            ctrARtIHighCyc4_G2.Enabled = True
            ctrARtIHighCyc3_G2.Enabled = True
            ctrARtIHighCyc2_G2.Enabled = True
            ctrARtIHighCyc1_G2.Enabled = True
            ctrARtIxHighCyc4_G2.Enabled = True
            ctrARtIxHighCyc3_G2.Enabled = True
            ctrARtIxHighCyc2_G2.Enabled = True
            ctrARtIxHighCyc1_G2.Enabled = True
            ctrARtEFLowCyc4_G2.Enabled = True
            ctrARtEFLowCyc3_G2.Enabled = True
            ctrARtEFLowCyc2_G2.Enabled = True
            ctrARtEFLowCyc1_G2.Enabled = True
            ctrARtEFHighCyc4_G2.Enabled = True
            ctrARtEFHighCyc3_G2.Enabled = True
            ctrARtEFHighCyc2_G2.Enabled = True
            ctrARtEFHighCyc1_G2.Enabled = True
            ctrARtEFxHighCyc4_G2.Enabled = True
            ctrARtEFxHighCyc3_G2.Enabled = True
            ctrARtEFxHighCyc2_G2.Enabled = True
            ctrARtEFxHighCyc1_G2.Enabled = True
            ctrARtAux1Cyc4_G2.Enabled = True
            ctrARtAux1Cyc3_G2.Enabled = True
            ctrARtAux1Cyc2_G2.Enabled = True
            ctrARtAux1Cyc1_G2.Enabled = True
            ctrARtAux2Cyc4_G2.Enabled = True
            ctrARtAux2Cyc3_G2.Enabled = True
            ctrARtAux2Cyc2_G2.Enabled = True
            ctrARtAux2Cyc1_G2.Enabled = True
            Label308.Enabled = True
            Label309.Enabled = True
            Label310.Enabled = True
            Label311.Enabled = True
        Else
            ' Only Enabled changes here. Values in the group-2 boxes are left as they were.
            Label253.Enabled = False
            ctrARtD1_G2.Enabled = False
            Label296.Enabled = False
            Label295.Enabled = False
            ctrARtD2_G2.Enabled = False
            Label293.Enabled = False
            Label264.Enabled = False
            ctrARtD3_G2.Enabled = False
            Label263.Enabled = False
            Label261.Enabled = False
            ctrARtD4_G2.Enabled = False
            Label260.Enabled = False
            Label259.Enabled = False
            ctrARReclaimTime_G2.Enabled = False
            Label258.Enabled = False
            Label256.Enabled = False
            ctrARInhibitTime_G2.Enabled = False
            Label255.Enabled = False
            Label254.Enabled = False
            ctrARPhaseCyc_G2.Enabled = False
            Label252.Enabled = False
            ctrAREarthCyc_G2.Enabled = False
            Label251.Enabled = False
            Label299.Enabled = False
            Label302.Enabled = False
            Label303.Enabled = False
            Label304.Enabled = False
            Label306.Enabled = False
            Label300.Enabled = False
            Label305.Enabled = False
            Label301.Enabled = False
            Label297.Enabled = False
            Label294.Enabled = False
            Label262.Enabled = False
            Label257.Enabled = False
            ctrARtILowCyc4_G2.Enabled = False
            ctrARtILowCyc3_G2.Enabled = False
            ctrARtILowCyc2_G2.Enabled = False
            ctrARtILowCyc1_G2.Enabled = False
            ctrARtIHighCyc4_G2.Enabled = False
            ctrARtIHighCyc3_G2.Enabled = False
            ctrARtIHighCyc2_G2.Enabled = False
            ctrARtIHighCyc1_G2.Enabled = False
            ctrARtIxHighCyc4_G2.Enabled = False
            ctrARtIxHighCyc3_G2.Enabled = False
            ctrARtIxHighCyc2_G2.Enabled = False
            ctrARtIxHighCyc1_G2.Enabled = False
            ctrARtEFLowCyc4_G2.Enabled = False
            ctrARtEFLowCyc3_G2.Enabled = False
            ctrARtEFLowCyc2_G2.Enabled = False
            ctrARtEFLowCyc1_G2.Enabled = False
            ctrARtEFHighCyc4_G2.Enabled = False
            ctrARtEFHighCyc3_G2.Enabled = False
            ctrARtEFHighCyc2_G2.Enabled = False
            ctrARtEFHighCyc1_G2.Enabled = False
            ctrARtEFxHighCyc4_G2.Enabled = False
            ctrARtEFxHighCyc3_G2.Enabled = False
            ctrARtEFxHighCyc2_G2.Enabled = False
            ctrARtEFxHighCyc1_G2.Enabled = False
            ctrARtAux1Cyc4_G2.Enabled = False
            ctrARtAux1Cyc3_G2.Enabled = False
            ctrARtAux1Cyc2_G2.Enabled = False
            ctrARtAux1Cyc1_G2.Enabled = False
            ctrARtAux2Cyc4_G2.Enabled = False
            ctrARtAux2Cyc3_G2.Enabled = False
            ctrARtAux2Cyc2_G2.Enabled = False
            ctrARtAux2Cyc1_G2.Enabled = False
            Label308.Enabled = False
            Label309.Enabled = False
            Label310.Enabled = False
            Label311.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Select(0, 4) highlights the first four characters of the box's text, so typing replaces
    ''' them. A value shown as "1.25" is selected whole, while "12.50" leaves the final "0"
    ''' unselected and it stays after the typed digits.
    ''' </summary>
    Private Sub ctrARtD1_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD1_G1.GotFocus
        ctrARtD1_G1.Select(0, 4)
    End Sub

    ''' <summary>
    ''' KeyPress fires only for character keys, so arrow keys and the spin buttons change the value
    ''' without setting key_pressed. e.Handled is not set, so the character still reaches the box.
    ''' Nothing in this file puts key_pressed back to 0.
    ''' </summary>
    Private Sub ctrARtD1_G1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARtD1_G1.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' Group-2 version of the focus selection, with the same four-character limit.
    ''' </summary>
    Private Sub ctrARtD1_G2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD1_G2.GotFocus
        ctrARtD1_G2.Select(0, 4)
    End Sub

    ''' <summary>
    ''' Writes the same shared key_pressed field as the group-1 box, so the field does not record
    ''' which box was typed in.
    ''' </summary>
    Private Sub ctrARtD1_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARtD1_G2.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' Each numeric box has its own stored-value field, its name with _old. Sharing one field between two boxes would hand VarStep the other box's last
    ''' value.
    ''' </summary>
    Private Sub ctrARtD1_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD1_G1.ValueChanged
        ' VarStep gets the value stored on the previous change (ARtD1_G1_old) along with the new Value and
        ' the Increment. ARtD1_G1_old is only overwritten two lines later. Moving that assignment above this
        ' call would give VarStep the new value twice.
        VarStep(ARtD1_G1_old, ctrARtD1_G1.Value, ctrARtD1_G1.Increment)
        ' DecimalPlaces is recomputed from the new value on every change, so the number of digits
        ' shown follows the value rather than staying fixed. The rule that maps a value to a digit
        ' count lives in DecimalPoint.
        ctrARtD1_G1.DecimalPlaces = DecimalPoint(ctrARtD1_G1.Value)
        ' Value is a Decimal and CSng narrows it to Single. The stored previous value is therefore
        ' a Single approximation; a step such as 0.1 is not exact in Single.
        ARtD1_G1_old = CSng(ctrARtD1_G1.Value)
    End Sub
    ''' <summary>
    ''' Same three steps as D1_G1, using ARtD1_G2_old. The same rule applies: call VarStep first, store the
    ''' value last.
    ''' </summary>
    Private Sub ctrARtD1_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD1_G2.ValueChanged
        ' Reads ARtD1_G2_old, which only this handler writes, so group-1 edits never reach group-2
        ' step handling.
        VarStep(ARtD1_G2_old, ctrARtD1_G2.Value, ctrARtD1_G2.Increment)
        ctrARtD1_G2.DecimalPlaces = DecimalPoint(ctrARtD1_G2.Value)
        ARtD1_G2_old = CSng(ctrARtD1_G2.Value)
    End Sub
    ''' <summary>
    ''' Same four-character focus selection for the second delay box of group 1.
    ''' </summary>
    Private Sub ctrARtD2_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD2_G1.GotFocus
        ctrARtD2_G1.Select(0, 4)
    End Sub
    ''' <summary>
    ''' Any character typed into the second delay box sets the shared key_pressed field.
    ''' </summary>
    Private Sub ctrARtD2_G1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARtD2_G1.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrARtD2_G2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD2_G2.GotFocus
        ctrARtD2_G2.Select(0, 4)
    End Sub
    Private Sub ctrARtD2_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARtD2_G2.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' The stored-value field is keyed by both delay number and group (ARtD2_G1_old). Copying a
    ''' handler for a new box means renaming all three references to the box's own field.
    ''' </summary>
    Private Sub ctrARtD2_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD2_G1.ValueChanged
        VarStep(ARtD2_G1_old, ctrARtD2_G1.Value, ctrARtD2_G1.Increment)
        ctrARtD2_G1.DecimalPlaces = DecimalPoint(ctrARtD2_G1.Value)
        ARtD2_G1_old = CSng(ctrARtD2_G1.Value)
    End Sub
    ''' <summary>
    ''' Group-2 second delay. It uses ARtD2_G2_old and keeps the same order: VarStep, then
    ''' DecimalPlaces, then store.
    ''' </summary>
    Private Sub ctrARtD2_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD2_G2.ValueChanged
        VarStep(ARtD2_G2_old, ctrARtD2_G2.Value, ctrARtD2_G2.Increment)
        ctrARtD2_G2.DecimalPlaces = DecimalPoint(ctrARtD2_G2.Value)
        ARtD2_G2_old = CSng(ctrARtD2_G2.Value)
    End Sub
    ''' <summary>
    ''' Third delay of group 1 selects its first four characters on focus, as the other delay boxes
    ''' do.
    ''' </summary>
    Private Sub ctrARtD3_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD3_G1.GotFocus
        ctrARtD3_G1.Select(0, 4)
    End Sub
    Private Sub ctrARtD3_G1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARtD3_G1.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' Third delay of group 1 with its own field ARtD3_G1_old. VarStep sees the value kept on the
    ''' previous change, never the one just entered.
    ''' </summary>
    Private Sub ctrARtD3_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD3_G1.ValueChanged
        VarStep(ARtD3_G1_old, ctrARtD3_G1.Value, ctrARtD3_G1.Increment)
        ctrARtD3_G1.DecimalPlaces = DecimalPoint(ctrARtD3_G1.Value)
        ARtD3_G1_old = CSng(ctrARtD3_G1.Value)
    End Sub
    Private Sub ctrARtD3_G2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD3_G2.GotFocus
        ctrARtD3_G2.Select(0, 4)
    End Sub
    Private Sub ctrARtD3_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARtD3_G2.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' Group-2 third delay, paired with ARtD3_G2_old and following the same order.
    ''' </summary>
    Private Sub ctrARtD3_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD3_G2.ValueChanged
        VarStep(ARtD3_G2_old, ctrARtD3_G2.Value, ctrARtD3_G2.Increment)
        ctrARtD3_G2.DecimalPlaces = DecimalPoint(ctrARtD3_G2.Value)
        ARtD3_G2_old = CSng(ctrARtD3_G2.Value)
    End Sub
    Private Sub ctrARtD4_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD4_G1.GotFocus
        ctrARtD4_G1.Select(0, 4)
    End Sub
    Private Sub ctrARtD4_G1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARtD4_G1.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' Fourth delay of group 1. ARtD4_G1_old is written only on the last line, after VarStep and
    ''' DecimalPlaces have used the new Value.
    ''' </summary>
    Private Sub ctrARtD4_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD4_G1.ValueChanged
        VarStep(ARtD4_G1_old, ctrARtD4_G1.Value, ctrARtD4_G1.Increment)
        ctrARtD4_G1.DecimalPlaces = DecimalPoint(ctrARtD4_G1.Value)
        ARtD4_G1_old = CSng(ctrARtD4_G1.Value)
    End Sub
    Private Sub ctrARtD4_G2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD4_G2.GotFocus
        ctrARtD4_G2.Select(0, 4)
    End Sub
    Private Sub ctrARtD4_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARtD4_G2.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' Group-2 fourth delay with ARtD4_G2_old, completing the eight delay handlers (four per
    ''' group).
    ''' </summary>
    Private Sub ctrARtD4_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARtD4_G2.ValueChanged
        VarStep(ARtD4_G2_old, ctrARtD4_G2.Value, ctrARtD4_G2.Increment)
        ctrARtD4_G2.DecimalPlaces = DecimalPoint(ctrARtD4_G2.Value)
        ARtD4_G2_old = CSng(ctrARtD4_G2.Value)
    End Sub
    ''' <summary>
    ''' Reclaim time selects its leading four characters on focus, like the delay boxes.
    ''' </summary>
    Private Sub ctrARReclaimTime_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARReclaimTime_G1.GotFocus
        ctrARReclaimTime_G1.Select(0, 4)
    End Sub
    Private Sub ctrARReclaimTime_G1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARReclaimTime_G1.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrARReclaimTime_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARReclaimTime_G1.ValueChanged
        ' Uses ARReclaimTime_G1_old as the previous value for reclaim time in group 1. As with the delay boxes,
        ' VarStep runs before ARReclaimTime_G1_old is updated.
        VarStep(ARReclaimTime_G1_old, ctrARReclaimTime_G1.Value, ctrARReclaimTime_G1.Increment)
        ctrARReclaimTime_G1.DecimalPlaces = DecimalPoint(ctrARReclaimTime_G1.Value)
        ARReclaimTime_G1_old = CSng(ctrARReclaimTime_G1.Value)
    End Sub
    ''' <summary>
    ''' Inhibit time of group 1 gets the same focus selection and key flag as the other timers.
    ''' </summary>
    Private Sub ctrARInhibitTime_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARInhibitTime_G1.GotFocus
        ctrARInhibitTime_G1.Select(0, 4)
    End Sub
    Private Sub ctrARInhibitTime_G1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARInhibitTime_G1.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' Inhibit time of group 1 keeps its previous value in ARInhibitTime_G1_old, separate from the
    ''' reclaim field, so the two timers never take each other's history.
    ''' </summary>
    Private Sub ctrARInhibitTime_G1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARInhibitTime_G1.ValueChanged
        VarStep(ARInhibitTime_G1_old, ctrARInhibitTime_G1.Value, ctrARInhibitTime_G1.Increment)
        ctrARInhibitTime_G1.DecimalPlaces = DecimalPoint(ctrARInhibitTime_G1.Value)
        ARInhibitTime_G1_old = CSng(ctrARInhibitTime_G1.Value)
    End Sub
    ''' <summary>
    ''' The group-2 reclaim handlers below follow the group-1 reclaim handlers one for one.
    ''' </summary>
    Private Sub ctrARReclaimTime_G2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARReclaimTime_G2.GotFocus
        ctrARReclaimTime_G2.Select(0, 4)
    End Sub
    Private Sub ctrARReclaimTime_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARReclaimTime_G2.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' Group-2 reclaim time uses ARReclaimTime_G2_old with the usual order: VarStep with the
    ''' previous value, then digit count, then store.
    ''' </summary>
    Private Sub ctrARReclaimTime_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARReclaimTime_G2.ValueChanged
        VarStep(ARReclaimTime_G2_old, ctrARReclaimTime_G2.Value, ctrARReclaimTime_G2.Increment)
        ctrARReclaimTime_G2.DecimalPlaces = DecimalPoint(ctrARReclaimTime_G2.Value)
        ARReclaimTime_G2_old = CSng(ctrARReclaimTime_G2.Value)
    End Sub
    Private Sub ctrARInhibitTime_G2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARInhibitTime_G2.GotFocus
        ctrARInhibitTime_G2.Select(0, 4)
    End Sub
    Private Sub ctrARInhibitTime_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrARInhibitTime_G2.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' Group-2 inhibit time with ARInhibitTime_G2_old. Like every ValueChanged handler here, it
    ''' stores the value only after VarStep.
    ''' </summary>
    Private Sub ctrARInhibitTime_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARInhibitTime_G2.ValueChanged
        VarStep(ARInhibitTime_G2_old, ctrARInhibitTime_G2.Value, ctrARInhibitTime_G2.Increment)
        ctrARInhibitTime_G2.DecimalPlaces = DecimalPoint(ctrARInhibitTime_G2.Value)
        ARInhibitTime_G2_old = CSng(ctrARInhibitTime_G2.Value)
    End Sub
    ''' <summary>
    ''' In this file the phase and earth cycle boxes only handle focus. Typing in them does not set
    ''' key_pressed here, and no _old field is kept for them.
    ''' </summary>
    Private Sub ctrARPhaseCyc_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARPhaseCyc_G1.GotFocus
        ctrARPhaseCyc_G1.Select(0, 4)
    End Sub
    Private Sub ctrAREarthCyc_G1_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrAREarthCyc_G1.GotFocus
        ctrAREarthCyc_G1.Select(0, 4)
    End Sub
    Private Sub ctrARPhaseCyc_G2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrARPhaseCyc_G2.GotFocus
        ctrARPhaseCyc_G2.Select(0, 4)
    End Sub
    Private Sub ctrAREarthCyc_G2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrAREarthCyc_G2.GotFocus
        ctrAREarthCyc_G2.Select(0, 4)
    End Sub
#End Region ' 4_AUTO RECLOSE pg88b
#Region " 5_TEMPRERATURE pg174"
    ''' <summary>
    ''' Thermal trip for group 2 gets only the four-character focus selection in this file.
    ''' </summary>
    Private Sub ctrThml_Trip_G2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrThml_Trip_G2.GotFocus
        ctrThml_Trip_G2.Select(0, 4)
    End Sub


#End Region ' 5_TEMPRERATURE 174 
#Region "6_CIRCUIT BERAKER FAILURE pg135"
    ''' <summary>
    ''' Sends the group-2 page-2 settings to the relay over SerialPort1 once the user confirms.
    ''' </summary>
    Private Sub btnWriteProGrp2Set_pg2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteProGrp2Set_pg2.Click
        ' Nothing happens unless Confirm_write_setting returns MsgBoxResult.Ok, so cancelling
        ' leaves auto-update running and the port untouched.
        If MsgBoxResult.Ok = Confirm_write_setting("Protection Group 2 pg2") Then
            ' Auto-update is stopped before the port is opened, and this handler never restarts
            ' it, on either the success path or the open-failure path.
            StopAutoUpdate()
            ' If OpenSerialPort returns False, the handler exits before disabling buttons, so the
            ' buttons stay usable and nothing is sent.
            If Not OpenSerialPort() Then
                Exit Sub
            Else
                ' Buttons are disabled only around the write call, which keeps other write actions
                ' from starting during the transfer.
                Disable_buttons()
                ' The write runs with the argument 0. There is no exception handling here, so an
                ' exception from this call skips Enable_buttons and SerialPort1.Close.
                Protection_G2_p2_to_Relay(0)
                Enable_buttons()
                ' The port is closed after the buttons are enabled again. A new click could
                ' therefore start before Close runs only if this handler yields, which nothing
                ' shown here does.
                SerialPort1.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Breaker open-time checkbox. It switches the open-time box and its two labels together.
    ''' </summary>
    Private Sub ctrCBOpenYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBOpenYes.CheckedChanged
        If ctrCBOpenYes.Checked = True Then
            Label119.Enabled = True
            Label114.Enabled = True
            ctrCBOpenTime.Enabled = True
        Else
            Label119.Enabled = False
            Label114.Enabled = False
            ctrCBOpenTime.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Breaker close-time checkbox. It switches ctrCBCloseTime and Label238 and Label239.
    ''' </summary>
    Private Sub ctrCBCloseYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBCloseYes.CheckedChanged
        If ctrCBCloseYes.Checked = True Then
            Label238.Enabled = True
            Label239.Enabled = True
            ctrCBCloseTime.Enabled = True
        Else
            Label238.Enabled = False
            Label239.Enabled = False
            ctrCBCloseTime.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Breaker operation checkbox. It switches a single label and ctrCBOperation.
    ''' </summary>
    Private Sub ctrCBOperationYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBOperationYes.CheckedChanged
        If ctrCBOperationYes.Checked = True Then
            Label241.Enabled = True
            ctrCBOperation.Enabled = True
        Else
            Label241.Enabled = False
            ctrCBOperation.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Earth-current checkbox for breaker failure. It switches three labels and ctrCBEAmps.
    ''' </summary>
    Private Sub ctrCBEAmpsYes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBEAmpsYes.CheckedChanged
        If ctrCBEAmpsYes.Checked = True Then
            Label247.Enabled = True
            Label246.Enabled = True
            Label244.Enabled = True
            ctrCBEAmps.Enabled = True
        Else
            Label247.Enabled = False
            Label246.Enabled = False
            Label244.Enabled = False
            ctrCBEAmps.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Breaker open time uses the same four-character focus selection as the auto-reclose timers.
    ''' </summary>
    Private Sub ctrCBOpenTime_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBOpenTime.GotFocus
        ctrCBOpenTime.Select(0, 4)
    End Sub
    Private Sub ctrCBOpenTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrCBOpenTime.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrCBOpenTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBOpenTime.ValueChanged
        ' Breaker open time follows the same order as the auto-reclose timers: VarStep with the
        ' old CBOpenTime_old, then DecimalPlaces, then store the value.
        VarStep(CBOpenTime_old, ctrCBOpenTime.Value, ctrCBOpenTime.Increment)
        ctrCBOpenTime.DecimalPlaces = DecimalPoint(ctrCBOpenTime.Value)
        CBOpenTime_old = CSng(ctrCBOpenTime.Value)
    End Sub
    ''' <summary>
    ''' Breaker close time gets the same focus selection and key flag as the open time.
    ''' </summary>
    Private Sub ctrCBCloseTime_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBCloseTime.GotFocus
        ctrCBCloseTime.Select(0, 4)
    End Sub
    Private Sub ctrCBCloseTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrCBCloseTime.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrCBCloseTime_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBCloseTime.ValueChanged
        ' Breaker close time uses CBCloseTime_old in the same order. CBCloseTime_old must not be updated before VarStep is
        ' called.
        VarStep(CBCloseTime_old, ctrCBCloseTime.Value, ctrCBCloseTime.Increment)
        ctrCBCloseTime.DecimalPlaces = DecimalPoint(ctrCBCloseTime.Value)
        CBCloseTime_old = CSng(ctrCBCloseTime.Value)
    End Sub
    ''' <summary>
    ''' This box selects five characters on focus, not four, so a value shown as "12.50" is
    ''' highlighted in full.
    ''' </summary>
    Private Sub ctrCBOperation_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBOperation.GotFocus
        ctrCBOperation.Select(0, 5)
    End Sub
    ''' <summary>
    ''' In this file ctrCBOperation handles focus and key presses but not value changes, so its
    ''' DecimalPlaces is never recomputed here and no _old field is kept for it.
    ''' </summary>
    Private Sub ctrCBOperation_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrCBOperation.KeyPress
        key_pressed = 1
    End Sub
#End Region ' 6_CIRCUIT BERAKER FAILURE 135

End Class
