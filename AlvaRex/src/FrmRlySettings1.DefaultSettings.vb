' Handles events on a relay-settings form. The two spin boxes each remember their previous value
' in a private field, which they pass to CTStep before calling StepRound. The LED 5–8 "Yes" check
' boxes each turn their LED's own group of option controls on or off. The write buttons follow one
' sequence: confirm, open SerialPort1, disable the buttons, send one or more sections to the
' relay, then re-enable and close. The default-check button reads the relay and compares what it
' gets with the prepared defaults. The default-write button loads the defaults into every
' section's controls, then sends the sections in a fixed order and stops at the first one that
' fails.
Imports System.IO.Ports

Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Value ctrCBOperation held after its last change, passed to CTStep as the earlier value. It
    ''' starts at 0, so on the first change CTStep is given 0 rather than the value the box was
    ''' loaded with.
    ''' </summary>
    Private bu As Integer
    ''' <summary>
    ''' Same role as bu, but for ctrCBEAmps, and it also starts at 0.
    ''' </summary>
    Private bv As Integer

    ''' <summary>
    ''' Order matters here. CTStep gets the value from before this change (bu), the new value and
    ''' the step size. StepRound then runs on the new value. bu is updated last; if it were set
    ''' first, CTStep would be given the same value twice.
    ''' </summary>
    Private Sub ctrCBOperation_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBOperation.ValueChanged
        CTStep(bu, ctrCBOperation.Value, ctrCBOperation.Increment)
        StepRound(ctrCBOperation.Value)
        ' Value is read again after CTStep and StepRound, so bu records whatever the box holds
        ' once both calls have run.
        bu = (ctrCBOperation.Value)
    End Sub

    ''' <summary>
    ''' Selects the first five characters of the entry so that typing replaces them. A longer entry
    ''' is only partly selected.
    ''' </summary>
    Private Sub ctrCBEAmps_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBEAmps.GotFocus
        ctrCBEAmps.Select(0, 5)
    End Sub

    ''' <summary>
    ''' Sets the shared key_pressed flag to 1 for any key typed into this box. Nothing in this file
    ''' clears it.
    ''' </summary>
    Private Sub ctrCBEAmps_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrCBEAmps.KeyPress
        key_pressed = 1
    End Sub

    ''' <summary>
    ''' Works the same way as the ctrCBOperation handler, keeping bv as the previous value. bv must
    ''' be assigned only after CTStep has used it.
    ''' </summary>
    Private Sub ctrCBEAmps_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCBEAmps.ValueChanged
        CTStep(bv, ctrCBEAmps.Value, ctrCBEAmps.Increment)
        StepRound(ctrCBEAmps.Value)
        bv = (ctrCBEAmps.Value)
    End Sub

    ''' <summary>
    ''' Has no Handles clause, so it runs only if it is attached to an event somewhere else.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ShowBigPanelSettings()
    End Sub

    ''' <summary>
    ''' Also has no Handles clause; it is the counterpart of Button2_Click and hides the panel that
    ''' handler shows.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        HideBigPanelSettings()
    End Sub

    ' *********************************************************************************
    '       LED 5 to LED 8
    ' *********************************************************************************
    Private Sub ctrLED5Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrLED5Yes.CheckedChanged
        ' Checked turns on all 26 option controls for LED 5 and unchecked turns them off. The
        ' controls listed in both branches, and in the LED 6–8 handlers, must stay the same if a
        ' field is added.
        If (ctrLED5Yes.Checked = True) Then
            ctrLED5_ILow.Enabled = True
            ctrLED5_tILow.Enabled = True
            ctrLED5_IHigh.Enabled = True
            ctrLED5_tIHigh.Enabled = True
            ctrLED5_IxHigh.Enabled = True
            ctrLED5_tIxHigh.Enabled = True
            ctrLED5_EFLow.Enabled = True
            ctrLED5_tEFLow.Enabled = True
            ctrLED5_EFHigh.Enabled = True
            ctrLED5_tEFHigh.Enabled = True
            ctrLED5_EFxHigh.Enabled = True
            ctrLED5_tEFxHigh.Enabled = True
            ctrLED5_tI2Low.Enabled = True
            ctrLED5_tI2High.Enabled = True
            ctrLED5_Input1.Enabled = True
            ctrLED5_Input2.Enabled = True
            ctrLED5_Input3.Enabled = True
            ctrLED5_Input4.Enabled = True
            ctrLED5_Aux1.Enabled = True
            ctrLED5_Aux2.Enabled = True
            ctrLED5_ThmlOLAlrm.Enabled = True
            ctrLED5_ThmlOLTrip.Enabled = True
            ctrLED5_CBFail.Enabled = True
            ctrLED5_RecloserRun.Enabled = True
            ctrLED5_RecloserBlock.Enabled = True
            ctrLED5_TCSAlarm.Enabled = True
        Else
            ctrLED5_ILow.Enabled = False
            ctrLED5_tILow.Enabled = False
            ctrLED5_IHigh.Enabled = False
            ctrLED5_tIHigh.Enabled = False
            ctrLED5_IxHigh.Enabled = False
            ctrLED5_tIxHigh.Enabled = False
            ctrLED5_EFLow.Enabled = False
            ctrLED5_tEFLow.Enabled = False
            ctrLED5_EFHigh.Enabled = False
            ctrLED5_tEFHigh.Enabled = False
            ctrLED5_EFxHigh.Enabled = False
            ctrLED5_tEFxHigh.Enabled = False
            ctrLED5_tI2Low.Enabled = False
            ctrLED5_tI2High.Enabled = False
            ctrLED5_Input1.Enabled = False
            ctrLED5_Input2.Enabled = False
            ctrLED5_Input3.Enabled = False
            ctrLED5_Input4.Enabled = False
            ctrLED5_Aux1.Enabled = False
            ctrLED5_Aux2.Enabled = False
            ctrLED5_ThmlOLAlrm.Enabled = False
            ctrLED5_ThmlOLTrip.Enabled = False
            ctrLED5_CBFail.Enabled = False
            ctrLED5_RecloserRun.Enabled = False
            ctrLED5_RecloserBlock.Enabled = False
            ctrLED5_TCSAlarm.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same 26-control toggle as the LED 5 handler, applied to the LED 6 controls.
    ''' </summary>
    Private Sub ctrLED6Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrLED6Yes.CheckedChanged
        If (ctrLED6Yes.Checked = True) Then
            ctrLED6_ILow.Enabled = True
            ctrLED6_tILow.Enabled = True
            ctrLED6_IHigh.Enabled = True
            ctrLED6_tIHigh.Enabled = True
            ctrLED6_IxHigh.Enabled = True
            ctrLED6_tIxHigh.Enabled = True
            ctrLED6_EFLow.Enabled = True
            ctrLED6_tEFLow.Enabled = True
            ctrLED6_EFHigh.Enabled = True
            ctrLED6_tEFHigh.Enabled = True
            ctrLED6_EFxHigh.Enabled = True
            ctrLED6_tEFxHigh.Enabled = True
            ctrLED6_tI2Low.Enabled = True
            ctrLED6_tI2High.Enabled = True
            ctrLED6_Input1.Enabled = True
            ctrLED6_Input2.Enabled = True
            ctrLED6_Input3.Enabled = True
            ctrLED6_Input4.Enabled = True
            ctrLED6_Aux1.Enabled = True
            ctrLED6_Aux2.Enabled = True
            ctrLED6_ThmlOLAlrm.Enabled = True
            ctrLED6_ThmlOLTrip.Enabled = True
            ctrLED6_CBFail.Enabled = True
            ctrLED6_RecloserRun.Enabled = True
            ctrLED6_RecloserBlock.Enabled = True
            ctrLED6_TCSAlarm.Enabled = True
        Else
            ctrLED6_ILow.Enabled = False
            ctrLED6_tILow.Enabled = False
            ctrLED6_IHigh.Enabled = False
            ctrLED6_tIHigh.Enabled = False
            ctrLED6_IxHigh.Enabled = False
            ctrLED6_tIxHigh.Enabled = False
            ctrLED6_EFLow.Enabled = False
            ctrLED6_tEFLow.Enabled = False
            ctrLED6_EFHigh.Enabled = False
            ctrLED6_tEFHigh.Enabled = False
            ctrLED6_EFxHigh.Enabled = False
            ctrLED6_tEFxHigh.Enabled = False
            ctrLED6_tI2Low.Enabled = False
            ctrLED6_tI2High.Enabled = False
            ctrLED6_Input1.Enabled = False
            ctrLED6_Input2.Enabled = False
            ctrLED6_Input3.Enabled = False
            ctrLED6_Input4.Enabled = False
            ctrLED6_Aux1.Enabled = False
            ctrLED6_Aux2.Enabled = False
            ctrLED6_ThmlOLAlrm.Enabled = False
            ctrLED6_ThmlOLTrip.Enabled = False
            ctrLED6_CBFail.Enabled = False
            ctrLED6_RecloserRun.Enabled = False
            ctrLED6_RecloserBlock.Enabled = False
            ctrLED6_TCSAlarm.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same 26-control toggle, applied to the LED 7 controls.
    ''' </summary>
    Private Sub ctrLED7Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrLED7Yes.CheckedChanged
        If (ctrLED7Yes.Checked = True) Then
            ctrLED7_ILow.Enabled = True
            ctrLED7_tILow.Enabled = True
            ctrLED7_IHigh.Enabled = True
            ctrLED7_tIHigh.Enabled = True
            ctrLED7_IxHigh.Enabled = True
            ctrLED7_tIxHigh.Enabled = True
            ctrLED7_EFLow.Enabled = True
            ctrLED7_tEFLow.Enabled = True
            ctrLED7_EFHigh.Enabled = True
            ctrLED7_tEFHigh.Enabled = True
            ctrLED7_EFxHigh.Enabled = True
            ctrLED7_tEFxHigh.Enabled = True
            ctrLED7_tI2Low.Enabled = True
            ctrLED7_tI2High.Enabled = True
            ctrLED7_Input1.Enabled = True
            ctrLED7_Input2.Enabled = True
            ctrLED7_Input3.Enabled = True
            ctrLED7_Input4.Enabled = True
            ctrLED7_Aux1.Enabled = True
            ctrLED7_Aux2.Enabled = True
            ctrLED7_ThmlOLAlrm.Enabled = True
            ctrLED7_ThmlOLTrip.Enabled = True
            ctrLED7_CBFail.Enabled = True
            ctrLED7_RecloserRun.Enabled = True
            ctrLED7_RecloserBlock.Enabled = True
            ctrLED7_TCSAlarm.Enabled = True
        Else
            ctrLED7_ILow.Enabled = False
            ctrLED7_tILow.Enabled = False
            ctrLED7_IHigh.Enabled = False
            ctrLED7_tIHigh.Enabled = False
            ctrLED7_IxHigh.Enabled = False
            ctrLED7_tIxHigh.Enabled = False
            ctrLED7_EFLow.Enabled = False
            ctrLED7_tEFLow.Enabled = False
            ctrLED7_EFHigh.Enabled = False
            ctrLED7_tEFHigh.Enabled = False
            ctrLED7_EFxHigh.Enabled = False
            ctrLED7_tEFxHigh.Enabled = False
            ctrLED7_tI2Low.Enabled = False
            ctrLED7_tI2High.Enabled = False
            ctrLED7_Input1.Enabled = False
            ctrLED7_Input2.Enabled = False
            ctrLED7_Input3.Enabled = False
            ctrLED7_Input4.Enabled = False
            ctrLED7_Aux1.Enabled = False
            ctrLED7_Aux2.Enabled = False
            ctrLED7_ThmlOLAlrm.Enabled = False
            ctrLED7_ThmlOLTrip.Enabled = False
            ctrLED7_CBFail.Enabled = False
            ctrLED7_RecloserRun.Enabled = False
            ctrLED7_RecloserBlock.Enabled = False
            ctrLED7_TCSAlarm.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same 26-control toggle, applied to the LED 8 controls.
    ''' </summary>
    Private Sub ctrLED8Yes_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrLED8Yes.CheckedChanged
        If (ctrLED8Yes.Checked = True) Then
            ctrLED8_ILow.Enabled = True
            ctrLED8_tILow.Enabled = True
            ctrLED8_IHigh.Enabled = True
            ctrLED8_tIHigh.Enabled = True
            ctrLED8_IxHigh.Enabled = True
            ctrLED8_tIxHigh.Enabled = True
            ctrLED8_EFLow.Enabled = True
            ctrLED8_tEFLow.Enabled = True
            ctrLED8_EFHigh.Enabled = True
            ctrLED8_tEFHigh.Enabled = True
            ctrLED8_EFxHigh.Enabled = True
            ctrLED8_tEFxHigh.Enabled = True
            ctrLED8_tI2Low.Enabled = True
            ctrLED8_tI2High.Enabled = True
            ctrLED8_Input1.Enabled = True
            ctrLED8_Input2.Enabled = True
            ctrLED8_Input3.Enabled = True
            ctrLED8_Input4.Enabled = True
            ctrLED8_Aux1.Enabled = True
            ctrLED8_Aux2.Enabled = True
            ctrLED8_ThmlOLAlrm.Enabled = True
            ctrLED8_ThmlOLTrip.Enabled = True
            ctrLED8_CBFail.Enabled = True
            ctrLED8_RecloserRun.Enabled = True
            ctrLED8_RecloserBlock.Enabled = True
            ctrLED8_TCSAlarm.Enabled = True
        Else
            ctrLED8_ILow.Enabled = False
            ctrLED8_tILow.Enabled = False
            ctrLED8_IHigh.Enabled = False
            ctrLED8_tIHigh.Enabled = False
            ctrLED8_IxHigh.Enabled = False
            ctrLED8_tIxHigh.Enabled = False
            ctrLED8_EFLow.Enabled = False
            ctrLED8_tEFLow.Enabled = False
            ctrLED8_EFHigh.Enabled = False
            ctrLED8_tEFHigh.Enabled = False
            ctrLED8_EFxHigh.Enabled = False
            ctrLED8_tEFxHigh.Enabled = False
            ctrLED8_tI2Low.Enabled = False
            ctrLED8_tI2High.Enabled = False
            ctrLED8_Input1.Enabled = False
            ctrLED8_Input2.Enabled = False
            ctrLED8_Input3.Enabled = False
            ctrLED8_Input4.Enabled = False
            ctrLED8_Aux1.Enabled = False
            ctrLED8_Aux2.Enabled = False
            ctrLED8_ThmlOLAlrm.Enabled = False
            ctrLED8_ThmlOLTrip.Enabled = False
            ctrLED8_CBFail.Enabled = False
            ctrLED8_RecloserRun.Enabled = False
            ctrLED8_RecloserBlock.Enabled = False
            ctrLED8_TCSAlarm.Enabled = False
        End If
    End Sub

    Private Sub btnWriteLED58Set_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteLED58Set.Click
        ' Nothing is sent unless the user answers Ok. StopAutoUpdate runs before the port is
        ' opened.
        If Confirm_write_setting("LED") = MsgBoxResult.Ok Then
            StopAutoUpdate()
            If OpenSerialPort() = True Then
                Disable_buttons()
                ' Passes 0 here, while the default write passes 1 for the LED section. Its result
                ' is not checked, so the buttons are re-enabled and the port closed whether the
                ' send works or fails.
                LED_to_Relay(0)
                Enable_buttons()
                SerialPort1.Close()
            End If

        End If
    End Sub

    Private Sub BtnChkDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChkDefault.Click

        ' The defaults are prepared before the relay is read, so VerifyDefaultSetting has
        ' something to compare against.
        prepare_default()

        Dim ret_value As Integer
        ret_value = ReadSettingFromRelay_1()
        ' Runs whatever ReadSettingFromRelay_1 returns, so device information is refreshed even
        ' after a failed read.
        update_device_info()
        ' Verification happens only when the read returns 0. A non-zero read result shows no
        ' status here.
        If ret_value = 0 Then
            ret_value = VerifyDefaultSetting()
            If ret_value = 0 Then
                Show_Status1("Pass. Default Setting OK", 0)
            Else
                ' A non-zero result is shown as the count of differing settings. For example, a
                ' result of 3 gives "Fail. 3 settings not default" with status code 1.
                Show_Status1("Fail. " & ret_value & " settings not default", 1)
            End If
        End If

    End Sub

    Private Sub BtnWriteDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnWriteDefault.Click
        ' Cleared before the confirmation prompt, so it is reset even if the user cancels.
        FailCount = 0
        If Confirm_write_setting("DEFAULT") = MsgBoxResult.Ok Then

            prepare_default()
            Set_default()

            ' Each Set_to_ call loads the prepared defaults into that section's controls. The
            ' *_to_Relay calls below then send from those sections, so this block must finish
            ' before the port is opened.
            Set_to_Configuration()
            Set_to_LED()
            Set_to_Protection_G1()
            Set_to_Protection_G1_p2()
            Set_to_Protection_G2()
            Set_to_Protection_G2_p2()
            Set_to_Input()
            Set_to_Output()

            If OpenSerialPort() = True Then
                Me.Cursor = Cursors.WaitCursor
                Disable_buttons()
                ' Sections are sent in a fixed order. Configuration gets 0 and every later section
                ' gets 1. The first section that returns False jumps to WriteDone, so later
                ' sections are not sent. For example, if the G1 protection send fails, the G1 page
                ' 2, G2, Input and Output sections are skipped.
                If Configuration_to_Relay(0) = False Then GoTo WriteDone
                If LED_to_Relay(1) = False Then GoTo WriteDone
                If Protection_G1_to_Relay(1) = False Then GoTo WriteDone
                If Protection_G1_p2_to_Relay(1) = False Then GoTo WriteDone
                If Protection_G2_to_Relay(1) = False Then GoTo WriteDone
                If Protection_G2_p2_to_Relay(1) = False Then GoTo WriteDone
                If Input_to_Relay(1) = False Then GoTo WriteDone
                If Output_to_Relay(1) = False Then GoTo WriteDone
            End If

        End If
' Every path reaches this label, including a cancelled prompt and a failed port open. So the
' cursor reset, Enable_buttons and SerialPort1.Close run even when the buttons were never disabled
' or the port never opened.
WriteDone:
        Me.Cursor = Cursors.Default
        Enable_buttons()
        SerialPort1.Close()
    End Sub

    ''' <summary>
    ''' Only one serial-writer window is kept in SerialWriterForm. A closed form stays referenced but is
    ''' disposed, and a disposed form cannot be shown again. So a new one is created when the old
    ''' one is disposed or when none exists.
    ''' </summary>
    Private Sub BtnChgSerial_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnChgSerial.Click
        If IsNothing(SerialWriterForm) = False Then
            If SerialWriterForm.IsDisposed = False Then
                ' Restoring the window to Normal before BringToFront makes a minimized writer
                ' window visible again instead of only bringing it forward while it stays
                ' minimized.
                SerialWriterForm.WindowState = FormWindowState.Normal
                SerialWriterForm.BringToFront()
            Else
                SerialWriterForm = New FrmSerialWriter
                SerialWriterForm.Show()
            End If
        Else
            SerialWriterForm = New FrmSerialWriter
            SerialWriterForm.Show()
        End If
    End Sub

End Class
