' Reads a relay's identity and its complete settings over the serial port into this form, and
' provides handlers for the inrush-blocking controls. ReadSettingFromRelay_1 first checks the
' model, then adjusts the form to the device and firmware it found, then reads each settings block
' in a fixed order. Each read can be tried up to six times, and a block that still fails ends the
' whole read. The version, Inrush_Blk and BIGPANEL values fixed early on decide which later blocks
' are requested and how many registers are asked for. update_device_info reads the Serial_number
' fields that the read fills in.
Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the four bytes that Combine_4byte builds from the serial-number reply, and is shown in
    ''' decimal by update_device_info.
    ''' </summary>
    Dim Serial_number As UInt32
    ''' <summary>
    ''' Holds one byte of the serial-number prefix reply; zero means update_device_info prints no
    ''' prefix character.
    ''' </summary>
    Dim serial_number_code As Byte
    Dim r As Single

    Private Function ReadSettingFromRelay_1() As Integer
        Dim reply_flag As Boolean
        Dim err_flag As Integer
        err_flag = 0
        ' Auto-update is stopped before the port is opened. If opening fails, control jumps
        ' straight to Read_Error, which still restores the cursor and buttons and closes the port.
        StopAutoUpdate()
        If OpenSerialPort() = False Then
            GoTo Read_Error
        End If
        FailCount = 0
        Me.Cursor = Cursors.WaitCursor

        Dim index As Integer
        Dim ModelChecked As Integer
        'Get Device code
        reply_flag = False
        ' check_model_1 decides each try: 1 means a match and check_model then runs; 2 means the
        ' wrong relay, so the loop stops at once with err_flag set; any other value tries again,
        ' up to six times in all. If no try returns 1, the code goes to Read_Error, and err_flag
        ' chooses which message is shown.
        For index = 0 To 5
            ModelChecked = check_model_1()
            If ModelChecked = 1 Then
                reply_flag = True
                err_flag = 0
                check_model()
                Exit For
            ElseIf ModelChecked = 2 Then
                err_flag = 1
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        ' Adds the Persian date format to the list for two device codes and removes it for two
        ' others, and Contains stops duplicates. Any other code leaves the list as it was.
        If (Device_code = "00020310") Or (Device_code = "00020312") Then
            If Not ctrDateFormat.Items.Contains("Persian YYYY/MM/DD") Then
                ctrDateFormat.Items.Add("Persian YYYY/MM/DD")
            End If
        ElseIf Device_code = "00020300" Or Device_code = "00020302" Then
            If ctrDateFormat.Items.Contains("Persian YYYY/MM/DD") Then
                ctrDateFormat.Items.Remove("Persian YYYY/MM/DD")
            End If
        End If

        ' Version_code is compared as a string, which works because both values are eight
        ' fixed-width digits: "00011200" passes and "00010900" does not. Inrush_Blk must be set
        ' here, because it later decides whether the inrush block is read.
        If Version_code >= "00011000" Then
            Inrush_Blk = 1
        Else
            Inrush_Blk = 0
        End If

        ' When inrush blocking is supported, its group box is shown and GroupBox5 is moved out of
        ' its way; otherwise GroupBox5 goes back to its other position.
        If Inrush_Blk = 1 Then
            GroupBox68.Visible = True
            GroupBox5.Location = New Point(732, 302)
        Else
            GroupBox68.Visible = False
            GroupBox5.Location = New Point(259, 237)
        End If


        If BIGPANEL = 1 Then
            ShowBigPanelSettings()
        Else
            HideBigPanelSettings()
        End If


        reply_flag = False
        Dim tx_data() As Byte
        For index = 0 To 5
            ' Every request below uses the same layout: relay address, function code 3, a two-byte
            ' start address, a two-byte count and two trailing zero bytes. Only a return of 1 from
            ' SendSerialData counts as a reply, after which rx_data holds the response.
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H0, &HA, &H0, &H1, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                ' Only the byte at rx_data(4) is kept from this one-register reply.
                serial_number_code = rx_data(4)
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        reply_flag = False

        For index = 0 To 5
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H0, &H8, &H0, &H2, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                ' The four reply bytes from index 3 to 6 are joined into the 32-bit serial number.
                Serial_number = Combine_4byte(rx_data(3), rx_data(4), rx_data(5), rx_data(6))
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        ' Runs after both serial-number reads so that the label shows the new values, and before
        ' the settings blocks so that the identity is visible even if a later read fails.
        update_device_info()
        Show_Status1("Reading from Relay...", 0)


        reply_flag = False
        For index = 0 To 5
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H2, &H0, &H0, &H10, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_Set_Configuration1()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If


        reply_flag = False
        For index = 0 To 5
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H2, &H20, &H0, &H3, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_Set_Configuration2()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        reply_flag = False
        For index = 0 To 5
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H2, &H30, &H0, &H3, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_Set_Configuration3()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        reply_flag = False
        For index = 0 To 5
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H7, &H10, &H0, &H3, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_Set_Configuration4()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        reply_flag = False
        For index = 0 To 5
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H7, &H0, &H0, &H9, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_Set_Configuration5()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        ' The inrush block is requested only when the firmware check above allowed it, so older
        ' firmware skips this read and no error is raised.
        If Inrush_Blk = 1 Then
            reply_flag = False
            For index = 0 To 5
                tx_data = New Byte() {CByte(RelayAddress), &H3, &H7, &H30, &H0, &H4, &H0, &H0}
                If SendSerialData(tx_data) = 1 Then
                    reply_flag = True
                    comm_to_Inrush()
                    Exit For
                End If
            Next
            If reply_flag = False Then
                GoTo Read_Error
            End If
        End If

        reply_flag = False
        For index = 0 To 5
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H7, &H20, &H0, &H8, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_LED()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        ' The second LED block is read only for big-panel devices.
        If BIGPANEL = 1 Then
            reply_flag = False
            For index = 0 To 5
                tx_data = New Byte() {CByte(RelayAddress), &H3, &H7, &H28, &H0, &H8, &H0, &H0}
                If SendSerialData(tx_data) = 1 Then
                    reply_flag = True
                    Comm_to_LED58()
                    Exit For
                End If
            Next
            If reply_flag = False Then
                GoTo Read_Error
            End If
        End If

        reply_flag = False
        For index = 0 To 5
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H3, &H0, &H0, &H63, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_Set_ProtectionG1()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        reply_flag = False
        For index = 0 To 5
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H3, &H70, &H0, &H11, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_Set_ProtectionG1_p2()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        reply_flag = False
        For index = 0 To 5
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H4, &H0, &H0, &H63, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_Set_ProtectionG2()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        reply_flag = False
        For index = 0 To 5
            tx_data = New Byte() {CByte(RelayAddress), &H3, &H4, &H70, &H0, &H11, &H0, &H0}
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_Set_ProtectionG2_p2()
                ' The limits are checked only after the last protection block is in, so that every
                ' protection field is filled first.
                check_setting_limits()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If


        reply_flag = False
        For index = 0 To 5
            ' Big-panel devices ask for more input registers: &H14 (20) instead of &H0A (10).
            If BIGPANEL = 0 Then
                tx_data = New Byte() {CByte(RelayAddress), &H3, &H2, &H40, &H0, &HA, &H0, &H0}
            Else
                tx_data = New Byte() {CByte(RelayAddress), &H3, &H2, &H40, &H0, &H14, &H0, &H0}
            End If
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_Set_Input()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If

        reply_flag = False
        For index = 0 To 5
            ' The output block also grows for big panels: &H1A (26) registers instead of &H15
            ' (21).
            If BIGPANEL = 0 Then
                tx_data = New Byte() {CByte(RelayAddress), &H3, &H2, &H6F, &H0, &H15, &H0, &H0}
            Else
                tx_data = New Byte() {CByte(RelayAddress), &H3, &H2, &H6F, &H0, &H1A, &H0, &H0}
            End If
            If SendSerialData(tx_data) = 1 Then
                reply_flag = True
                Comm_to_Set_Output()
                Exit For
            End If
        Next
        If reply_flag = False Then
            GoTo Read_Error
        End If


        ' On success, 0 is returned after the buttons are enabled and the port is closed. The
        ' error path below does the same cleanup but returns 1.
        Show_Status1("Read OK", 0)
        Me.Cursor = Cursors.Default
        Enable_buttons()
        SerialPort1.Close()
        Return 0

' err_flag is 1 only when check_model_1 reported a wrong relay. Every other failure, including a
' port that would not open, shows the general read error.
Read_Error:
        If err_flag = 1 Then
            Show_Status1("Error! Wrong target relay!", 1)
        Else
            Show_Status1("Read Error", 1)
        End If
        Me.Cursor = Cursors.Default
        Enable_buttons()
        SerialPort1.Close()
        Return 1

    End Function
    ''' <summary>
    ''' Builds the identity text from Device_code, Version_code and the two serial-number fields set
    ''' by ReadSettingFromRelay_1. A device code not in the list is shown as Unknown.
    ''' </summary>
    Private Sub update_device_info()
        Me.Label216.Text = Device_code + "  " + Version_code + vbCr
        Me.Label340.Text = "Description: "

        If Device_code = "00020110" Then
            Me.Label340.Text = Me.Label340.Text + "MK2200L-I (BELTADOR)"
        ElseIf Device_code = "00020100" Then
            Me.Label340.Text = Me.Label340.Text + "MK2200L (Dorlaria)"
        ElseIf Device_code = "00020310" Then
            Me.Label340.Text = Me.Label340.Text + "MK2200H-I (BELTADOR)"
        ElseIf Device_code = "00020300" Then
            Me.Label340.Text = Me.Label340.Text + "MK3000L (Dorlaria)"
        Else
            Me.Label340.Text = Me.Label340.Text + "Unknown"
        End If
        Me.Label340.Text = Me.Label340.Text + vbCr
        ' The first four version digits become the major number and the next two become a
        ' zero-padded minor number, so "00011000" is shown as "Firmware: 1.10".
        Me.Label340.Text = Me.Label340.Text + "Firmware: " + CStr(Val(Mid(Version_code, 1, 4))) + "." + Format(CDbl(Val(Mid(Version_code, 5, 2))), "00") + vbCr


        Me.Label340.Text = Me.Label340.Text + "Serial no: "
        ' Only two device codes show a serial number; all others show N/A.
        If (Device_code = "00020110") Or (Device_code = "00020310") Then
            ' A nonzero prefix byte is shown as a character before the decimal serial number.
            If Me.serial_number_code <> 0 Then
                Me.Label340.Text = Me.Label340.Text + Chr(serial_number_code)
            End If
            Me.Label340.Text = Me.Label340.Text + CStr(Me.Serial_number)
        Else
            Me.Label340.Text = Me.Label340.Text + "N/A"
        End If

    End Sub


    ''' <summary>
    ''' On focus, the first four characters are selected so that typing replaces the value.
    ''' </summary>
    Private Sub ctrInrH2Ratio_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrInrH2Ratio.GotFocus
        ctrInrH2Ratio.Select(0, 4)
    End Sub

    Private Sub ctrInrtReset_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrInrtReset.GotFocus
        ctrInrtReset.Select(0, 4)
    End Sub
    ''' <summary>
    ''' Typing in either inrush field sets the shared key_pressed flag to 1.
    ''' </summary>
    Private Sub ctrInrH2Ratio_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrInrH2Ratio.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrInrtReset_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrInrtReset.KeyPress
        key_pressed = 1
    End Sub
    ''' <summary>
    ''' Turns all inrush labels and inputs on or off together to match the Yes option, so that no
    ''' field stays editable while blocking is off.
    ''' </summary>
    Private Sub ctrInrBlkYes_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrInrBlkYes.CheckedChanged
        If ctrInrBlkYes.Checked Then
            Label341.Enabled = True
            Label342.Enabled = True
            Label343.Enabled = True
            Label344.Enabled = True
            ctrInrH2Ratio.Enabled = True
            ctrInrtReset.Enabled = True

            ctrInr_ILow.Enabled = True
            ctrInr_IHigh.Enabled = True
            ctrInr_IxHigh.Enabled = True

            ctrInr_IEFLow.Enabled = True
            ctrInr_IEFHigh.Enabled = True
            ctrInr_IEFxHigh.Enabled = True

            ctrInr_I2Low.Enabled = True
            ctrInr_I2High.Enabled = True
        Else
            Label341.Enabled = False
            Label342.Enabled = False
            Label343.Enabled = False
            Label344.Enabled = False
            ctrInrH2Ratio.Enabled = False
            ctrInrtReset.Enabled = False

            ctrInr_ILow.Enabled = False
            ctrInr_IHigh.Enabled = False
            ctrInr_IxHigh.Enabled = False

            ctrInr_IEFLow.Enabled = False
            ctrInr_IEFHigh.Enabled = False
            ctrInr_IEFxHigh.Enabled = False

            ctrInr_I2Low.Enabled = False
            ctrInr_I2High.Enabled = False
        End If
    End Sub

End Class
