' Event handlers for one part of the relay settings form: a clock label, the serial-port status
' bar, date and time format choices, and spin boxes that keep their previous value to adjust
' stepping. Several commands share one pattern: StopAutoUpdate, then OpenSerialPort, then a burst
' of up to six retries of a byte frame, then Show_Status1 and SerialPort1.Close. The SynTime
' option lives in both the checkbox and the registry. Reading it back sets the checkbox, which
' runs its CheckedChanged handler. The LED, earth-fault high-set and disturbance-record handlers
' enable or disable groups of dependent controls to match the option that governs them.
Imports Microsoft.VisualBasic.ControlChars
Imports Microsoft.Win32
Imports System.IO.Ports
Imports System.Convert

Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' After the comm settings dialog closes, Show_Comm_setting refreshes the status bar so it
    ''' shows the new settings at once instead of waiting for the next Timer2 tick.
    ''' </summary>
    Private Sub StatusLabel2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusLabel2.DoubleClick
        Frm_comm_setting.ShowDialog()
        Show_Comm_setting()
    End Sub

    ''' <summary>
    ''' Polls on each tick. StatusLabel3 follows the real state of SerialPort1, even when another
    ''' handler opened or closed the port, and the comm settings text is redrawn every time.
    ''' </summary>
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If SerialPort1.IsOpen = True Then
            StatusLabel3.Text = "Port: Open"
        Else
            StatusLabel3.Text = "Port: Close"
        End If
        Show_Comm_setting()
    End Sub


    ''' <summary>
    ''' Closing the port by hand is refused while auto update is ticked on the status form, so a
    ''' running auto update keeps its port.
    ''' </summary>
    Private Sub StatusLabel3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusLabel3.DoubleClick
        If Not (FrmRlyStatus1.ctrAutoUpdate.Checked) Then
            SerialPort1.Close()
        End If
    End Sub

    Private Sub StatusLabel3_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusLabel3.MouseHover
        ' Same condition as the double-click handler. The hint appears only when a double click
        ' would actually close the port; otherwise the tooltip is cleared to an empty string.
        If (SerialPort1.IsOpen = True) And Not (FrmRlyStatus1.ctrAutoUpdate.Checked) Then
            ToolTip1.SetToolTip(StatusLabel3, "Double click to close comm port")
        Else
            ToolTip1.SetToolTip(StatusLabel3, "")
        End If
    End Sub


    Private Sub ctrDateFormat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrDateFormat.SelectedIndexChanged
        ' Stores the chosen index, which Timer1_Tick reads as 0 for day-first and anything else
        ' for month-first, then redraws the date and time at once.
        DateFormat = ctrDateFormat.SelectedIndex
        show_date_time()
    End Sub

    Private Sub ctrTimeFormat_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrTimeFormat.SelectedIndexChanged
        ' Index 1 selects the 24-hour clock in Timer1_Tick; any other index gives the 12-hour
        ' clock with an AM/PM suffix.
        TimeFormat = ctrTimeFormat.SelectedIndex
        show_date_time()
    End Sub

    Private Sub ResetRelayPasswordToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ResetRelayPasswordToolStripMenuItem.Click
        Dim k As Integer
        Dim res As Integer
        Dim FailPass As Boolean
        Dim Exit_code As Integer
        Exit_code = 0
        ' DefaultButton2 makes Cancel the default, so pressing Enter on the prompt does not reset
        ' the password.
        Dim Style7 As MsgBoxStyle = MsgBoxStyle.OkCancel + MsgBoxStyle.DefaultButton2
        If MsgBox("Reset relay password to 0000?", Style7, "Confirm Reset Password") = MsgBoxResult.Ok Then
            ' Auto update is stopped before the port is opened so its polling does not compete
            ' with this exchange.
            StopAutoUpdate()
            If OpenSerialPort() = True Then
                ' The shared failure counter is cleared before the handshake starts.
                FailCount = 0
                FailPass = False
                ' Up to six tries to confirm the connected relay. A result of 1 goes on to the
                ' write, 2 stops at once with Exit_code 1, and any other result retries. After six
                ' non-1 results FailPass stays False and control jumps to ReadError.
                For k = 0 To 5
                    res = check_model_1()
                    If res = 1 Then
                        FailPass = True
                        Exit_code = 0
                        Exit For
                    ElseIf res = 2 Then 'wrong relay
                        Exit_code = 1
                        Exit For
                    End If
                Next k
                If Not FailPass Then GoTo ReadError
                '*****Send data to reset*******
                FailPass = False
                For k = 0 To 5
                    ' Dim test(7) gives eight bytes (indexes 0 to 7). Byte 0 is the target
                    ' RelayAddress and the rest are fixed for this command, so the same frame is
                    ' resent on each retry.
                    Dim test(7) As System.Byte
                    test(0) = RelayAddress
                    test(1) = &H6
                    test(2) = &H1
                    test(3) = &H0
                    test(4) = &H7
                    test(5) = &H0
                    test(6) = &H0
                    test(7) = &H0
                    ' The frame is resent until SendSerialData returns 1, at most six times. If no
                    ' try gives 1, the handler reports a write error.
                    res = SendSerialData(test)
                    If res = 1 Then
                        FailPass = True
                        Exit For
                    End If
                Next k
                If Not FailPass Then GoTo ReadError
                Show_Status1("Reset Password OK", 0)
                SerialPort1.Close()
                Exit Sub
            End If
' Also reached by falling through when OpenSerialPort fails: Exit_code is still 0, so the user
' sees "Write Error" and the port is closed anyway.
ReadError:
            If Exit_code = 1 Then
                Show_Status1("Error! Wrong target relay!", 1)
            Else
                Show_Status1("Write Error", 1)
            End If
            SerialPort1.Close()
        End If
    End Sub


    Private Sub ctrCLPUDelay_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrCLPUDelay.GotFocus
        ' Selecting the first four characters on focus lets typed digits replace the shown value
        ' instead of being inserted into it.
        ctrCLPUDelay.Select(0, 4)
    End Sub

    Private Sub ctrCLPUDelay_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrCLPUDelay.KeyPress
        key_pressed = 1 'Mark as a keypress
    End Sub

    Private Sub ctrCLPUDelay_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCLPUDelay.ValueChanged
        ' CLPUDelay_old still holds the previous value while VarStep and DecimalPoint run. It is updated only
        ' afterwards, so keep this order.
        VarStep(CLPUDelay_old, ctrCLPUDelay.Value, ctrCLPUDelay.Increment)
        ctrCLPUDelay.DecimalPlaces = DecimalPoint(ctrCLPUDelay.Value)
        CLPUDelay_old = ctrCLPUDelay.Value
    End Sub

    Private Sub ctrSynTime_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrSynTime.CheckedChanged
        ' SynTime is stored as 1 or 0 and written to the registry at once, so the choice survives
        ' a restart without a separate save step.
        If ctrSynTime.Checked Then
            SynTime = 1
        Else
            SynTime = 0
        End If
        Write_Window_settings()
    End Sub

    Private Sub ctrSynTime_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrSynTime.MouseHover
        ToolTip1.SetToolTip(ctrSynTime, "Click to enable PC date and time to be written to relay when" + vbCr + "Write Configuration Settings or Write All Settings is clicked")
    End Sub

    ''' <summary>
    ''' Saves SynTime under the application's key in HKEY_CURRENT_USER. The Boolean result is
    ''' received but not acted on, so a failed write passes silently.
    ''' </summary>
    Private Sub Write_Window_settings()
        Dim result As Boolean
        result = WriteToRegistry(RegistryHive.CurrentUser, "SOFTWARE\Dorlaria\AlvaRex\", "SynTime", SynTime)
    End Sub
    ''' <summary>
    ''' Restores SynTime from the registry. If the key can't be opened, the exception is swallowed,
    ''' key stays Nothing and SynTime and the checkbox keep their current values. A missing value
    ''' reads as 0, which leaves the box unchecked.
    ''' </summary>
    Private Sub Read_Window_setting()
        Dim software As String = "SOFTWARE\Dorlaria\AlvaRex\" 'software to read from
        Dim key As RegistryKey
        Try
            key = Registry.CurrentUser.OpenSubKey(software, False)
        Catch myException As Exception
        End Try
        If Not key Is Nothing Then
            SynTime = CUInt(key.GetValue("SynTime", 0))
            If SynTime <> 0 Then
                ' Setting Checked to a different value raises ctrSynTime_CheckedChanged, which
                ' sets SynTime again and writes it back to the registry.
                ctrSynTime.Checked = True
            Else
                ctrSynTime.Checked = False
            End If
            key.Close()
        End If
    End Sub


    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' These local strings shadow the shared DateFormat and TimeFormat indexes, so the indexes
        ' have to be read as Global_Module.DateFormat and Global_Module.TimeFormat below.
        Dim DateFormat, TimeFormat As String
        Dim Time_Now As System.DateTime
        Dim Time_Millisecond As String

        ' Built with whole seconds only. The tenth of a second is worked out separately and
        ' appended to the formatted text.
        Time_Now = New System.DateTime(DateAndTime.Now.Year, DateAndTime.Now.Month, DateAndTime.Now.Day, DateAndTime.Now.Hour, DateAndTime.Now.Minute, DateAndTime.Now.Second)

        ' Index 0 gives day-first; every other value gives month-first.
        If (Global_Module.DateFormat = 0) Then
            DateFormat = "dd/MM/yyyy"
        Else
            DateFormat = "MM/dd/yyyy"
        End If

        If Global_Module.TimeFormat = 1 Then
            TimeFormat = "HH:mm:ss"
            ' Tenths of a second: 49 is subtracted before dividing by 100, so the rounded digit
            ' sits close to the truncated tenth. For example, 549 ms gives 500/100 = 5 and ".5",
            ' and 180 ms gives 1.31 and ".1".
            Time_Millisecond = ("." + ((DateAndTime.Now.Millisecond - 49) / 100).ToString("0"))
        Else
            TimeFormat = "hh:mm:ss"
            ' In 12-hour mode the AM/PM marker is appended after the tenths, because the tenths
            ' are added outside the format string.
            Time_Millisecond = ("." + ((DateAndTime.Now.Millisecond - 49) / 100).ToString("0") + " " + (Time_Now).ToString("tt"))
        End If
        Label180.Text = (Time_Now).ToString(DateFormat + " " + TimeFormat) + Time_Millisecond

        ' Label187 turns black only during the first 100 ms of each second, so it blinks once a
        ' second, provided Timer1 ticks inside that window.
        If Now.Millisecond < 100 Then
            Label187.BackColor = Color.Black
        Else
            Label187.BackColor = Color.Transparent
        End If

    End Sub


    ''' <summary>
    ''' Broadcasts the PC clock to every relay. Byte 0 is address 0, as the tooltip says, and the
    ''' frame is sent up to six times. It is rebuilt on each pass, so each send carries the clock at
    ''' the moment it is built.
    ''' </summary>
    Private Sub btnSynAllRelay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSynAllRelay.Click
        StopAutoUpdate()
        Dim k As Integer
        Dim MSecLow As Byte
        Dim MSecHigh As Byte
        Dim message As Byte
        Dim FailPass As Boolean
        Dim Exit_code As Integer
        Exit_code = 0
        If OpenSerialPort() = True Then ' if comm port is open
            Cursor = Cursors.WaitCursor
            For k = 0 To 5
                ' Dim test(16) gives seventeen bytes. Byte 7 and the two trailing bytes are left
                ' at zero here.
                Dim test(16) As System.Byte
                test(0) = 0
                test(1) = &H10
                test(2) = &H2
                test(3) = &H6 'address
                test(4) = 0
                test(5) = 4
                test(6) = 8
                ' The year goes out as an offset from 2000 in one byte, for example 2000 + 24
                ' gives 24. A PC clock set before 2000 sends 10 instead.
                If Now.Year < 2000 Then test(8) = 10 Else test(8) = Now.Year - 2000
                test(9) = Now.Month
                test(10) = Now.Day
                test(11) = Now.Hour
                test(12) = Now.Minute
                ' Seconds and milliseconds are combined into one count within the minute. For
                ' example, 12 s 345 ms gives 12345, and the largest value, 59999, still fits in
                ' the two bytes that Split_Int fills as high and low.
                Split_Int((Now.Second * 1000 + Now.Millisecond), MSecHigh, MSecLow)
                test(13) = MSecHigh
                test(14) = MSecLow
                test(15) = 0
                test(16) = 0
                ' FailPass is set again before each send. The loop stops at the first reply that
                ' is not 1, so a success needs all six sends to return 1.
                FailPass = True
                message = SendSerialData2(test)
                If message <> 1 Then
                    FailPass = False
                    Exit For
                End If
            Next k
            Cursor = Cursors.Default
            If Not FailPass Then GoTo ReadError

            Show_Status1("Synchronize date && time command sent", 0)

            SerialPort1.Close()
            Exit Sub
        End If
' Also reached when OpenSerialPort fails, so a port that can't be opened is reported as "Write
' Error".
ReadError:
        Show_Status1("Write Error", 1)

        SerialPort1.Close()

    End Sub
    Private Sub btnSynAllRelay_MouseHover(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSynAllRelay.MouseHover
        ToolTip1.SetToolTip(btnSynAllRelay, "Click to broadcast (write address 0) PC date and time to all relays")
    End Sub

    Private Sub ctrCLPULevel_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrCLPULevel.GotFocus
        ' Same select-on-focus behaviour as the cold-load pickup delay box: typing replaces the
        ' first four characters.
        ctrCLPULevel.Select(0, 4)
    End Sub

#Region "EF High setting"

    ''' <summary>
    ''' The sample count, threshold and delay boxes and their labels for group 1 follow the enable
    ''' option together, so disabling the element greys out all its settings.
    ''' </summary>
    Private Sub ctrEFxHighYes_G1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrEFxHighYes_G1.CheckedChanged
        If ctrEFxHighYes_G1.Checked = True Then
            Label221.Enabled = True
            ctrEFxHighSample_G1.Enabled = True
            Label220.Enabled = True
            ctrEFxHighThreshold_G1.Enabled = True
            Label219.Enabled = True
            Label217.Enabled = True
            ctrEFxHighDly_G1.Enabled = True
            Label218.Enabled = True
        Else
            Label221.Enabled = False
            ctrEFxHighSample_G1.Enabled = False
            Label220.Enabled = False
            ctrEFxHighThreshold_G1.Enabled = False
            Label219.Enabled = False
            Label217.Enabled = False
            ctrEFxHighDly_G1.Enabled = False
            Label218.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Group 2 counterpart of the group 1 handler, with its own labels and controls.
    ''' </summary>
    Private Sub ctrEFxHighYes_G2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrEFxHighYes_G2.CheckedChanged
        If ctrEFxHighYes_G2.Checked = True Then
            Label227.Enabled = True
            ctrEFxHighSample_G2.Enabled = True
            Label226.Enabled = True
            ctrEFxHighThreshold_G2.Enabled = True
            Label225.Enabled = True
            Label224.Enabled = True
            ctrEFxHighDly_G2.Enabled = True
            Label223.Enabled = True
        Else
            Label227.Enabled = False
            ctrEFxHighSample_G2.Enabled = False
            Label226.Enabled = False
            ctrEFxHighThreshold_G2.Enabled = False
            Label225.Enabled = False
            Label224.Enabled = False
            ctrEFxHighDly_G2.Enabled = False
            Label223.Enabled = False
        End If

    End Sub

    Private Sub ctrEFxHighThreshold_G1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrEFxHighThreshold_G1.ValueChanged
        ' Each spin box keeps its own previous value in its _old field. Sharing one between boxes
        ' would step from the wrong value.
        VarStep(EFxHighThreshold_G1_old, ctrEFxHighThreshold_G1.Value, ctrEFxHighThreshold_G1.Increment)
        ctrEFxHighThreshold_G1.DecimalPlaces = DecimalPoint(ctrEFxHighThreshold_G1.Value)
        EFxHighThreshold_G1_old = ctrEFxHighThreshold_G1.Value
    End Sub

    ''' <summary>
    ''' Delay counterpart of the group 1 threshold handler. EFxHighDly_G1_old has to be updated
    ''' after VarStep and DecimalPoint run, as with the other spin boxes.
    ''' </summary>
    Private Sub ctrEFxHighDly_G1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrEFxHighDly_G1.ValueChanged
        VarStep(EFxHighDly_G1_old, ctrEFxHighDly_G1.Value, ctrEFxHighDly_G1.Increment)
        ctrEFxHighDly_G1.DecimalPlaces = DecimalPoint(ctrEFxHighDly_G1.Value)
        EFxHighDly_G1_old = ctrEFxHighDly_G1.Value
    End Sub

    ''' <summary>
    ''' Group 2 threshold box, with its own EFxHighThreshold_G2_old.
    ''' </summary>
    Private Sub ctrEFxHighThreshold_G2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrEFxHighThreshold_G2.ValueChanged
        VarStep(EFxHighThreshold_G2_old, ctrEFxHighThreshold_G2.Value, ctrEFxHighThreshold_G2.Increment)
        ctrEFxHighThreshold_G2.DecimalPlaces = DecimalPoint(ctrEFxHighThreshold_G2.Value)
        EFxHighThreshold_G2_old = ctrEFxHighThreshold_G2.Value
    End Sub

    ''' <summary>
    ''' Group 2 delay box, with its own EFxHighDly_G2_old.
    ''' </summary>
    Private Sub ctrEFxHighDly_G2_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrEFxHighDly_G2.ValueChanged
        VarStep(EFxHighDly_G2_old, ctrEFxHighDly_G2.Value, ctrEFxHighDly_G2.Increment)
        ctrEFxHighDly_G2.DecimalPlaces = DecimalPoint(ctrEFxHighDly_G2.Value)
        EFxHighDly_G2_old = ctrEFxHighDly_G2.Value
    End Sub

#End Region

#Region "LED Settings"

    ''' <summary>
    ''' Unticking LED 1 greys out every function that can be assigned to it; ticking it enables them
    ''' all again. Their checked states are not changed.
    ''' </summary>
    Private Sub ctrLED1Yes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrLED1Yes.CheckedChanged
        If ctrLED1Yes.Checked = True Then
            ctrLED1_ILow.Enabled = True
            ctrLED1_tILow.Enabled = True
            ctrLED1_IHigh.Enabled = True
            ctrLED1_tIHigh.Enabled = True
            ctrLED1_IxHigh.Enabled = True
            ctrLED1_tIxHigh.Enabled = True
            ctrLED1_EFLow.Enabled = True
            ctrLED1_tEFLow.Enabled = True
            ctrLED1_EFHigh.Enabled = True
            ctrLED1_tEFHigh.Enabled = True
            ctrLED1_EFxHigh.Enabled = True
            ctrLED1_tEFxHigh.Enabled = True
            ctrLED1_tI2Low.Enabled = True
            ctrLED1_tI2High.Enabled = True
            ctrLED1_Input1.Enabled = True
            ctrLED1_Input2.Enabled = True
            ctrLED1_Input3.Enabled = True
            ctrLED1_Input4.Enabled = True
            ctrLED1_Aux1.Enabled = True
            ctrLED1_Aux2.Enabled = True
            ctrLED1_ThmlOLAlrm.Enabled = True
            ctrLED1_ThmlOLTrip.Enabled = True
            ctrLED1_CBFail.Enabled = True
            ctrLED1_RecloserRun.Enabled = True
            ctrLED1_RecloserBlock.Enabled = True
            ctrLED1_TCSAlarm.Enabled = True
        Else
            ctrLED1_ILow.Enabled = False
            ctrLED1_tILow.Enabled = False
            ctrLED1_IHigh.Enabled = False
            ctrLED1_tIHigh.Enabled = False
            ctrLED1_IxHigh.Enabled = False
            ctrLED1_tIxHigh.Enabled = False
            ctrLED1_EFLow.Enabled = False
            ctrLED1_tEFLow.Enabled = False
            ctrLED1_EFHigh.Enabled = False
            ctrLED1_tEFHigh.Enabled = False
            ctrLED1_EFxHigh.Enabled = False
            ctrLED1_tEFxHigh.Enabled = False
            ctrLED1_tI2Low.Enabled = False
            ctrLED1_tI2High.Enabled = False
            ctrLED1_Input1.Enabled = False
            ctrLED1_Input2.Enabled = False
            ctrLED1_Input3.Enabled = False
            ctrLED1_Input4.Enabled = False
            ctrLED1_Aux1.Enabled = False
            ctrLED1_Aux2.Enabled = False
            ctrLED1_ThmlOLAlrm.Enabled = False
            ctrLED1_ThmlOLTrip.Enabled = False
            ctrLED1_CBFail.Enabled = False
            ctrLED1_RecloserRun.Enabled = False
            ctrLED1_RecloserBlock.Enabled = False
            ctrLED1_TCSAlarm.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for LED 2. This handler also toggles Aux3 and Aux4, which the LED 1, 3 and 4
    ''' handlers do not touch.
    ''' </summary>
    Private Sub ctrLED2Yes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrLED2Yes.CheckedChanged
        If ctrLED2Yes.Checked = True Then
            ctrLED2_ILow.Enabled = True
            ctrLED2_tILow.Enabled = True
            ctrLED2_IHigh.Enabled = True
            ctrLED2_tIHigh.Enabled = True
            ctrLED2_IxHigh.Enabled = True
            ctrLED2_tIxHigh.Enabled = True
            ctrLED2_EFLow.Enabled = True
            ctrLED2_tEFLow.Enabled = True
            ctrLED2_EFHigh.Enabled = True
            ctrLED2_tEFHigh.Enabled = True
            ctrLED2_EFxHigh.Enabled = True
            ctrLED2_tEFxHigh.Enabled = True
            ctrLED2_tI2Low.Enabled = True
            ctrLED2_tI2High.Enabled = True
            ctrLED2_Input1.Enabled = True
            ctrLED2_Input2.Enabled = True
            ctrLED2_Input3.Enabled = True
            ctrLED2_Input4.Enabled = True
            ctrLED2_Aux1.Enabled = True
            ctrLED2_Aux2.Enabled = True
            ctrLED2_Aux3.Enabled = True
            ctrLED2_Aux4.Enabled = True
            ctrLED2_ThmlOLAlrm.Enabled = True
            ctrLED2_ThmlOLTrip.Enabled = True
            ctrLED2_CBFail.Enabled = True
            ctrLED2_RecloserRun.Enabled = True
            ctrLED2_RecloserBlock.Enabled = True
            ctrLED2_TCSAlarm.Enabled = True
        Else
            ctrLED2_ILow.Enabled = False
            ctrLED2_tILow.Enabled = False
            ctrLED2_IHigh.Enabled = False
            ctrLED2_tIHigh.Enabled = False
            ctrLED2_IxHigh.Enabled = False
            ctrLED2_tIxHigh.Enabled = False
            ctrLED2_EFLow.Enabled = False
            ctrLED2_tEFLow.Enabled = False
            ctrLED2_EFHigh.Enabled = False
            ctrLED2_tEFHigh.Enabled = False
            ctrLED2_EFxHigh.Enabled = False
            ctrLED2_tEFxHigh.Enabled = False
            ctrLED2_tI2Low.Enabled = False
            ctrLED2_tI2High.Enabled = False
            ctrLED2_Input1.Enabled = False
            ctrLED2_Input2.Enabled = False
            ctrLED2_Input3.Enabled = False
            ctrLED2_Input4.Enabled = False
            ctrLED2_Aux1.Enabled = False
            ctrLED2_Aux2.Enabled = False
            ctrLED2_Aux3.Enabled = False
            ctrLED2_Aux4.Enabled = False
            ctrLED2_ThmlOLAlrm.Enabled = False
            ctrLED2_ThmlOLTrip.Enabled = False
            ctrLED2_CBFail.Enabled = False
            ctrLED2_RecloserRun.Enabled = False
            ctrLED2_RecloserBlock.Enabled = False
            ctrLED2_TCSAlarm.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same pattern for LED 3, covering the same set of controls as LED 1.
    ''' </summary>
    Private Sub ctrLED3Yes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrLED3Yes.CheckedChanged
        If ctrLED3Yes.Checked = True Then
            ctrLED3_ILow.Enabled = True
            ctrLED3_tILow.Enabled = True
            ctrLED3_IHigh.Enabled = True
            ctrLED3_tIHigh.Enabled = True
            ctrLED3_IxHigh.Enabled = True
            ctrLED3_tIxHigh.Enabled = True
            ctrLED3_EFLow.Enabled = True
            ctrLED3_tEFLow.Enabled = True
            ctrLED3_EFHigh.Enabled = True
            ctrLED3_tEFHigh.Enabled = True
            ctrLED3_EFxHigh.Enabled = True
            ctrLED3_tEFxHigh.Enabled = True
            ctrLED3_tI2Low.Enabled = True
            ctrLED3_tI2High.Enabled = True
            ctrLED3_Input1.Enabled = True
            ctrLED3_Input2.Enabled = True
            ctrLED3_Input3.Enabled = True
            ctrLED3_Input4.Enabled = True
            ctrLED3_Aux1.Enabled = True
            ctrLED3_Aux2.Enabled = True
            ctrLED3_ThmlOLAlrm.Enabled = True
            ctrLED3_ThmlOLTrip.Enabled = True
            ctrLED3_CBFail.Enabled = True
            ctrLED3_RecloserRun.Enabled = True
            ctrLED3_RecloserBlock.Enabled = True
            ctrLED3_TCSAlarm.Enabled = True
        Else
            ctrLED3_ILow.Enabled = False
            ctrLED3_tILow.Enabled = False
            ctrLED3_IHigh.Enabled = False
            ctrLED3_tIHigh.Enabled = False
            ctrLED3_IxHigh.Enabled = False
            ctrLED3_tIxHigh.Enabled = False
            ctrLED3_EFLow.Enabled = False
            ctrLED3_tEFLow.Enabled = False
            ctrLED3_EFHigh.Enabled = False
            ctrLED3_tEFHigh.Enabled = False
            ctrLED3_EFxHigh.Enabled = False
            ctrLED3_tEFxHigh.Enabled = False
            ctrLED3_tI2Low.Enabled = False
            ctrLED3_tI2High.Enabled = False
            ctrLED3_Input1.Enabled = False
            ctrLED3_Input2.Enabled = False
            ctrLED3_Input3.Enabled = False
            ctrLED3_Input4.Enabled = False
            ctrLED3_Aux1.Enabled = False
            ctrLED3_Aux2.Enabled = False
            ctrLED3_ThmlOLAlrm.Enabled = False
            ctrLED3_ThmlOLTrip.Enabled = False
            ctrLED3_CBFail.Enabled = False
            ctrLED3_RecloserRun.Enabled = False
            ctrLED3_RecloserBlock.Enabled = False
            ctrLED3_TCSAlarm.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Same pattern for LED 4, covering the same set of controls as LED 1.
    ''' </summary>
    Private Sub ctrLED4Yes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrLED4Yes.CheckedChanged
        If ctrLED4Yes.Checked = True Then
            ctrLED4_ILow.Enabled = True
            ctrLED4_tILow.Enabled = True
            ctrLED4_IHigh.Enabled = True
            ctrLED4_tIHigh.Enabled = True
            ctrLED4_IxHigh.Enabled = True
            ctrLED4_tIxHigh.Enabled = True
            ctrLED4_EFLow.Enabled = True
            ctrLED4_tEFLow.Enabled = True
            ctrLED4_EFHigh.Enabled = True
            ctrLED4_tEFHigh.Enabled = True
            ctrLED4_EFxHigh.Enabled = True
            ctrLED4_tEFxHigh.Enabled = True
            ctrLED4_tI2Low.Enabled = True
            ctrLED4_tI2High.Enabled = True
            ctrLED4_Input1.Enabled = True
            ctrLED4_Input2.Enabled = True
            ctrLED4_Input3.Enabled = True
            ctrLED4_Input4.Enabled = True
            ctrLED4_Aux1.Enabled = True
            ctrLED4_Aux2.Enabled = True
            ctrLED4_ThmlOLAlrm.Enabled = True
            ctrLED4_ThmlOLTrip.Enabled = True
            ctrLED4_CBFail.Enabled = True
            ctrLED4_RecloserRun.Enabled = True
            ctrLED4_RecloserBlock.Enabled = True
            ctrLED4_TCSAlarm.Enabled = True
        Else
            ctrLED4_ILow.Enabled = False
            ctrLED4_tILow.Enabled = False
            ctrLED4_IHigh.Enabled = False
            ctrLED4_tIHigh.Enabled = False
            ctrLED4_IxHigh.Enabled = False
            ctrLED4_tIxHigh.Enabled = False
            ctrLED4_EFLow.Enabled = False
            ctrLED4_tEFLow.Enabled = False
            ctrLED4_EFHigh.Enabled = False
            ctrLED4_tEFHigh.Enabled = False
            ctrLED4_EFxHigh.Enabled = False
            ctrLED4_tEFxHigh.Enabled = False
            ctrLED4_tI2Low.Enabled = False
            ctrLED4_tI2High.Enabled = False
            ctrLED4_Input1.Enabled = False
            ctrLED4_Input2.Enabled = False
            ctrLED4_Input3.Enabled = False
            ctrLED4_Input4.Enabled = False
            ctrLED4_Aux1.Enabled = False
            ctrLED4_Aux2.Enabled = False
            ctrLED4_ThmlOLAlrm.Enabled = False
            ctrLED4_ThmlOLTrip.Enabled = False
            ctrLED4_CBFail.Enabled = False
            ctrLED4_RecloserRun.Enabled = False
            ctrLED4_RecloserBlock.Enabled = False
            ctrLED4_TCSAlarm.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Writes the LED page only after the user confirms. If the port can't be opened, nothing is
    ''' sent and no message is shown.
    ''' </summary>
    Private Sub btnWriteLEDSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteLEDSet.Click
        Dim m As Integer
        If Confirm_write_setting("LED") = MsgBoxResult.Ok Then
            StopAutoUpdate()
            If OpenSerialPort() = True Then
                ' Buttons are disabled around LED_to_Relay so a second command can't start while
                ' this write is using the port. They are enabled again before the port is closed.
                Disable_buttons()
                m = LED_to_Relay(0)
                'As it takes quite a while to write relay with auto update, it is better to stop the auto update during writing
                Enable_buttons()
                SerialPort1.Close()
            End If
        End If

    End Sub

#End Region

    ''' <summary>
    ''' Same confirm, stop, open, write and close sequence as the LED write, applied to the second
    ''' page of protection group 1.
    ''' </summary>
    Private Sub btnWriteProGrp1Set_pg2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnWriteProGrp1Set_pg2.Click
        Dim m As Integer
        If Confirm_write_setting("Protection Group 1 pg2") = MsgBoxResult.Ok Then
            StopAutoUpdate()
            If OpenSerialPort() = True Then
                Disable_buttons()
                m = Protection_G1_p2_to_Relay(0)
                'As it takes quite a while to write relay with auto update, it is better to stop the auto update during writing
                Enable_buttons()
                SerialPort1.Close()
            End If
        End If
    End Sub

    Private Sub ctrDistPreTime_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrDistPreTime.GotFocus
        ctrDistPreTime.Select(0, 4)
    End Sub

    Private Sub ctrDistPreTime_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrDistPreTime.KeyPress
        ' Flags that this value was changed by typing, through the shared key_pressed variable.
        key_pressed = 1 'Mark as a keypress
    End Sub

    ''' <summary>
    ''' Selecting record number index 0 disables the pre-trigger time and trigger controls; any
    ''' other index enables them.
    ''' </summary>
    Private Sub ctrDistRecNo_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrDistRecNo.SelectedIndexChanged
        Dim max As Integer
        If ctrDistRecNo.SelectedIndex = 0 Then
            Label236.Enabled = False
            Label234.Enabled = False
            Label235.Enabled = False
            ctrDistPreTime.Enabled = False
            ctrDistRecTrigger.Enabled = False
        Else
            Label236.Enabled = True
            Label234.Enabled = True
            Label235.Enabled = True
            ctrDistPreTime.Enabled = True
            ctrDistRecTrigger.Enabled = True
        End If
        ' DistPreTimeMax holds the limit for each record-number choice in hundredths. Dividing by
        ' 100 gives the spin box maximum, for example 250 gives 2.5.
        max = DistPreTimeMax(ctrDistRecNo.SelectedIndex)
        ctrDistPreTime.Maximum = CType(max / 100, Decimal)
        ' The delete warning appears only for a nonzero choice that differs from the relay's
        ' current DistRecno, and only while DistRecWarning is 0. Once it is set to 1, this handler
        ' shows the warning no more.
        If (ctrDistRecNo.SelectedIndex <> 0) And (ctrDistRecNo.SelectedIndex <> DistRecno) And DistRecWarning = 0 Then
            MsgBox("Warning! Existing records will be DELETED when record number and length are changed!", MsgBoxStyle.Exclamation)
            DistRecWarning = 1
        End If
    End Sub

End Class
