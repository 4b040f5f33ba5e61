' Drives the relay settings form: it keeps each numeric setting's display in step as its value
' changes, and enables or disables groups of fields from their Yes check boxes. Its menu handlers
' load settings from a file, save them to a file, open the communication dialog and show the About
' dialog. ReadSettingFromRelay opens the serial port and confirms the relay model, then requests
' each block of settings in a fixed order, retrying each request up to six times. The block
' parsers fill shared setting storage, and the Set_to_* routines then push that storage onto the
' controls. The G2 handlers share the key_pressed flag and the per-control previous-value fields.
Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each field holds its control's value as of the last ValueChanged, so the next change can be
    ''' compared with it. Value is Decimal and is narrowed to Single on assignment. A field reads 0
    ''' until its control first raises ValueChanged.
    ''' </summary>
    Private ctrI2LowThreshold_G2_preValue As Single
    Private ctrI2LowTMS_G2_preValue As Single
    Private ctrI2LowDly_G2_preValue As Single
    Private ctrEFHighThreshold_G2_preValue As Single
    Private ctrEFHighDly_G2_preValue As Single
    Private ctrI2HighThreshold_G2_preValue As Single
    Private ctrI2HighDly_G2_preValue As Single
    Private ctrThmlThreshold_G2_preValue As Single

    ''' <summary>
    ''' Every ValueChanged handler in this file follows the same order. VarStep gets the old value,
    ''' the new value and the Increment. DecimalPlaces is then set from the new value. The previous
    ''' value is stored last, so VarStep always sees the value from before this change. Storing it
    ''' earlier would make VarStep compare the value with itself.
    ''' </summary>
    Private Sub ctrI2LowThreshold_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2LowThreshold_G2.ValueChanged
        VarStep(ctrI2LowThreshold_G2_preValue, ctrI2LowThreshold_G2.Value, ctrI2LowThreshold_G2.Increment)
        ctrI2LowThreshold_G2.DecimalPlaces = DecimalPoint(ctrI2LowThreshold_G2.Value)
        ctrI2LowThreshold_G2_preValue = ctrI2LowThreshold_G2.Value
    End Sub

    ''' <summary>
    ''' On focus, the first four characters of the control's text are selected, so typing replaces
    ''' them rather than adding to them.
    ''' </summary>
    Private Sub ctrI2LowTms_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2LowTMS_G2.GotFocus
        ctrI2LowTMS_G2.Select(0, 4)
    End Sub

    ''' <summary>
    ''' Every KeyPress handler here only raises the shared key_pressed flag to 1, and nothing in
    ''' this file clears it again.
    ''' </summary>
    Private Sub ctrI2LowTms_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrI2LowTMS_G2.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrI2LowTms_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2LowTMS_G2.ValueChanged
        VarStep(ctrI2LowTMS_G2_preValue, ctrI2LowTMS_G2.Value, ctrI2LowTMS_G2.Increment)
        ctrI2LowTMS_G2.DecimalPlaces = DecimalPoint(ctrI2LowTMS_G2.Value)
        ctrI2LowTMS_G2_preValue = ctrI2LowTMS_G2.Value
    End Sub

    Private Sub ctrI2LowDly_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2LowDly_G2.GotFocus
        ctrI2LowDly_G2.Select(0, 4)
    End Sub

    Private Sub ctrI2LowDly_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrI2LowDly_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrI2LowDly_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2LowDly_G2.ValueChanged
        VarStep(ctrI2LowDly_G2_preValue, ctrI2LowDly_G2.Value, ctrI2LowDly_G2.Increment)
        ctrI2LowDly_G2.DecimalPlaces = DecimalPoint(ctrI2LowDly_G2.Value)
        ctrI2LowDly_G2_preValue = ctrI2LowDly_G2.Value
    End Sub

    ''' <summary>
    ''' The Yes state switches the high I2 threshold and delay inputs and their four labels
    ''' together, so the fields can only be edited while that stage is on. It runs on every Checked
    ''' change, including changes made by code that loads values into the form.
    ''' </summary>
    Private Sub ctrI2HighYes_G2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2HighYes_G2.CheckedChanged
        If ctrI2HighYes_G2.Checked = True Then
            Label211.Enabled = True
            ctrI2HighThreshold_G2.Enabled = True
            Label212.Enabled = True
            Label213.Enabled = True
            ctrI2HighDly_G2.Enabled = True
            Label214.Enabled = True
        Else
            Label211.Enabled = False
            ctrI2HighThreshold_G2.Enabled = False
            Label212.Enabled = False
            Label213.Enabled = False
            ctrI2HighDly_G2.Enabled = False
            Label214.Enabled = False
        End If
    End Sub

    Private Sub ctrEFHighThreshold_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrEFHighThreshold_G2.GotFocus
        ctrEFHighThreshold_G2.Select(0, 4)
    End Sub

    Private Sub ctrEFHighThreshold_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrEFHighThreshold_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrEFHighThreshold_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFHighThreshold_G2.ValueChanged
        VarStep(ctrEFHighThreshold_G2_preValue, ctrEFHighThreshold_G2.Value, ctrEFHighThreshold_G2.Increment)
        ctrEFHighThreshold_G2.DecimalPlaces = DecimalPoint(ctrEFHighThreshold_G2.Value)
        ctrEFHighThreshold_G2_preValue = ctrEFHighThreshold_G2.Value
    End Sub

    Private Sub ctrEFHighDly_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrEFHighDly_G2.GotFocus
        ctrEFHighDly_G2.Select(0, 4)
    End Sub

    Private Sub ctrEFHighDly_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrEFHighDly_G2.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrEFHighDly_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrEFHighDly_G2.ValueChanged
        VarStep(ctrEFHighDly_G2_preValue, ctrEFHighDly_G2.Value, ctrEFHighDly_G2.Increment)
        ctrEFHighDly_G2.DecimalPlaces = DecimalPoint(ctrEFHighDly_G2.Value)
        ctrEFHighDly_G2_preValue = ctrEFHighDly_G2.Value
    End Sub

    Private Sub ctrI2HighThreshold_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2HighThreshold_G2.GotFocus
        ctrI2HighThreshold_G2.Select(0, 4)
    End Sub

    Private Sub ctrI2HighThreshold_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrI2HighThreshold_G2.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrI2HighThreshold_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2HighThreshold_G2.ValueChanged
        VarStep(ctrI2HighThreshold_G2_preValue, ctrI2HighThreshold_G2.Value, ctrI2HighThreshold_G2.Increment)
        ctrI2HighThreshold_G2.DecimalPlaces = DecimalPoint(ctrI2HighThreshold_G2.Value)
        ctrI2HighThreshold_G2_preValue = ctrI2HighThreshold_G2.Value
    End Sub

    Private Sub ctrI2HighDly_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2HighDly_G2.GotFocus
        ctrI2HighDly_G2.Select(0, 4)
    End Sub

    Private Sub ctrI2HighDly_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrI2HighDly_G2.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrI2HighDly_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrI2HighDly_G2.ValueChanged
        VarStep(ctrI2HighDly_G2_preValue, ctrI2HighDly_G2.Value, ctrI2HighDly_G2.Increment)
        ctrI2HighDly_G2.DecimalPlaces = DecimalPoint(ctrI2HighDly_G2.Value)
        ctrI2HighDly_G2_preValue = ctrI2HighDly_G2.Value
    End Sub

    ''' <summary>
    ''' The thermal Yes box switches the threshold, T, k, trip and alarm inputs and all their labels
    ''' together in one pass. Both branches list the same controls, so a control added to one branch
    ''' must be added to the other as well.
    ''' </summary>
    Private Sub ctrThmlYes_G2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrThmlYes_G2.CheckedChanged
        If ctrThmlYes_G2.Checked = True Then

            Label133.Enabled = True
            Label143.Enabled = True
            ctrThmlThreshold_G2.Enabled = True
            Label141.Enabled = True
            Label142.Enabled = True
            Label132.Enabled = True
            ctrThml_T_G2.Enabled = True
            Label134.Enabled = True
            Label140.Enabled = True
            ctrThml_k_G2.Enabled = True
            Label131.Enabled = True
            Label139.Enabled = True
            ctrThml_Trip_G2.Enabled = True
            Label135.Enabled = True
            Label136.Enabled = True
            Label138.Enabled = True
            ctrThml_Alrm_G2.Enabled = True
            Label137.Enabled = True
        Else

            Label133.Enabled = False
            Label143.Enabled = False
            ctrThmlThreshold_G2.Enabled = False
            Label141.Enabled = False
            Label142.Enabled = False
            Label132.Enabled = False
            ctrThml_T_G2.Enabled = False
            Label134.Enabled = False
            Label140.Enabled = False
            ctrThml_k_G2.Enabled = False
            Label131.Enabled = False
            Label139.Enabled = False
            ctrThml_Trip_G2.Enabled = False
            Label135.Enabled = False
            Label136.Enabled = False
            Label138.Enabled = False
            ctrThml_Alrm_G2.Enabled = False
            Label137.Enabled = False
        End If
    End Sub

    Private Sub ctrThmlThreshold_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrThmlThreshold_G2.GotFocus
        ctrThmlThreshold_G2.Select(0, 4)
    End Sub

    Private Sub ctrThmlThreshold_G2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrThmlThreshold_G2.KeyPress
        key_pressed = 1
    End Sub
    Private Sub ctrThmlThreshold_G2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrThmlThreshold_G2.ValueChanged
        VarStep(ctrThmlThreshold_G2_preValue, ctrThmlThreshold_G2.Value, ctrThmlThreshold_G2.Increment)
        ctrThmlThreshold_G2.DecimalPlaces = DecimalPoint(ctrThmlThreshold_G2.Value)
        ctrThmlThreshold_G2_preValue = ctrThmlThreshold_G2.Value
    End Sub

    ''' <summary>
    ''' The thermal T, k and alarm inputs only get the select-on-focus behaviour. They have no
    ''' ValueChanged handling in this file, so their previous values are not tracked.
    ''' </summary>
    Private Sub ctrThml_T_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrThml_T_G2.GotFocus
        ctrThml_T_G2.Select(0, 4)
    End Sub

    Private Sub ctrThml_k_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrThml_k_G2.GotFocus
        ctrThml_k_G2.Select(0, 4)
    End Sub

    Private Sub ctrThml_Alrm_G2_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrThml_Alrm_G2.GotFocus
        ctrThml_Alrm_G2.Select(0, 4)
    End Sub

    ''' <summary>
    ''' load_file returns 1 on success and 0 on error. Only on success is the loaded data checked
    ''' against the setting limits and then pushed onto every page, before any control shows it. Any
    ''' other return value leaves the form as it was and shows no status.
    ''' </summary>
    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        Dim load_result As Integer
        load_result = load_file()
        If load_result = 1 Then
            check_setting_limits()
            Set_to_Configuration()
            Set_to_LED()
            Set_to_Protection_G1()
            Set_to_Protection_G1_p2()
            Set_to_Protection_G2()
            Set_to_Protection_G2_p2()
            Set_to_Input()
            Set_to_Output()
            Show_Status1("File Loading OK", 0)
        ElseIf load_result = 0 Then
            Show_Status1("File Loading Error", 1)
        End If
    End Sub

    ''' <summary>
    ''' The direction is the reverse of loading. Every page's controls are first copied into the
    ''' setting storage, and only then is save_file called, so the file holds what is on screen. As
    ''' with loading, a result other than 1 or 0 shows no status.
    ''' </summary>
    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        Dim save_result As Integer
        Configuration_to_Set()
        LED_to_Set()
        Protection_G1_to_Set()
        Protection_G1_P2_to_Set()
        Protection_G2_to_Set()
        Protection_G2_P2_to_Set()
        Input_to_Set()
        Output_to_Set()
        save_result = save_file()
        If save_result = 1 Then
            Show_Status1("File Saving OK", 0)
        ElseIf save_result = 0 Then
            Show_Status1("File Saving Error", 1)
        End If
    End Sub

    ''' <summary>
    ''' ShowDialog is modal, so Show_Comm_setting only runs after the dialog closes and shows
    ''' whatever was chosen there.
    ''' </summary>
    Private Sub CommunicationSettingToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CommunicationSettingToolStripMenuItem.Click
        Frm_comm_setting.ShowDialog()
        Show_Comm_setting()
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        Call AboutDialog()
    End Sub
    Private Sub btnReadFrmRelay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnReadFrmRelay.Click
        Call ReadSettingFromRelay()
    End Sub

    ''' <summary>
    ''' Reads the relay's settings in a fixed order: model check, then configuration, LED, inrush
    ''' and protection blocks, then inputs and outputs. Each request is tried up to six times. The
    ''' first failure of any request jumps to quit, so a later request is never sent after an
    ''' earlier one has failed. Controls are only filled at the end, so a read that fails part way
    ''' leaves the form as it was, while the shared storage may already hold the blocks that did
    ''' arrive.
    ''' </summary>
    Private Sub ReadSettingFromRelay()
        Dim i As Integer
        Dim j As Integer
        Dim quit_flag As Integer = 0

        ' Auto update is stopped before the port is opened. If the port fails to open, the code
        ' jumps straight to quit, which still resets the cursor, re-enables the buttons and closes
        ' the port.
        StopAutoUpdate()
        If OpenSerialPort() = False Then GoTo quit

        FailCount = 0

        ' The cursor and buttons are changed here and restored on both exit paths, success and
        ' quit.
        Me.Cursor = Cursors.WaitCursor

        Call Disable_buttons()

        Dim cmdline() As Byte

        Dim verify As Boolean = False
        ' Model check with up to six attempts. A result of 1 accepts the relay. A result of 2
        ' means the wrong relay answered: it stops at once without retrying and sets quit_flag so
        ' quit reports the wrong target. Any other result just tries again.
        For i = 0 To 5
            Dim serial_read_result As Integer = check_model_1()
            If serial_read_result = 1 Then
                verify = True
                quit_flag = 0
                ' check_model runs only after a result of 1. Device_code, Version_code and
                ' BIGPANEL are tested right after this check, so the check must have set them
                ' first.
                Call check_model()
                Exit For
            ElseIf serial_read_result = 2 Then
                quit_flag = 1
                Exit For
            End If
        Next

        ' If the model was never confirmed, nothing below is requested. quit_flag is still 0 here
        ' unless the relay answered as the wrong target.
        If verify = False Then GoTo quit
        '------------------------------------------

        If Device_code = "00020310" Or Device_code = "00020312" Then
            ' The Contains test keeps a repeated read from adding the Persian format a second
            ' time. Device codes that match neither pair leave the list unchanged.
            If ctrDateFormat.Items.Contains("Persian YYYY/MM/DD") = False Then
                ctrDateFormat.Items.Add("Persian YYYY/MM/DD")
            End If
        ElseIf Device_code = "00020300" Or Device_code = "00020302" Then
            ' For this pair of codes the Persian format is taken out again, in case a read from
            ' another device added it earlier.
            If ctrDateFormat.Items.Contains("Persian YYYY/MM/DD") = True Then
                ctrDateFormat.Items.Remove("Persian YYYY/MM/DD")
            End If
        End If

        ' This is a string comparison, not a numeric one. It works because both strings have eight
        ' digits. For example, "00011200" >= "00011000", because the first difference is '2'
        ' against '0' in the fifth position. A shorter version string would compare wrongly.
        If Version_code >= "00011000" Then
            Inrush_Blk = 1
        Else
            Inrush_Blk = 0
        End If

        ' The inrush group is shown only when the flag is 1. GroupBox5 is moved to a different
        ' spot in each case, so the layout changes along with the visibility.
        If Inrush_Blk = 1 Then
            GroupBox68.Visible = True
            GroupBox5.Location = New Point(732, 302)
        Else
            GroupBox68.Visible = False
            GroupBox5.Location = New Point(259, 237)
        End If

        ' The panel layout is set before any block is requested, because BIGPANEL also decides
        ' later whether LED58 is read and how much input and output data is requested.
        If BIGPANEL = 1 Then
            ShowBigPanelSettings()
        Else
            HideBigPanelSettings()
        End If

        '------------------------------------------
        Show_Status1("Reading from Relay...", 0)

        ' verify is reused for each block. It is reset before every loop so that the success of an
        ' earlier block cannot pass the check after this one.
        verify = False
        For j = 0 To 5
            ' A new eight-byte array is built on each attempt. Byte 0 is the relay address and
            ' byte 1 is always 3. Bytes 2, 3 and 5 are what change from block to block, and the
            ' last two bytes stay zero. CByte throws if RelayAddress is outside 0 to 255.
            Dim cmd(7) As Byte
            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            cmd(2) = 2
            cmd(3) = 0
            cmd(4) = 0
            cmd(5) = 16
            cmd(6) = 0
            cmd(7) = 0
            cmdline = cmd

            ' Only a return of 1 counts as success. The matching Comm_to_* routine then parses the
            ' reply, before the next request can be sent.
            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_Set_Configuration1()
                Exit For
            End If
        Next

        ' A block that fails all six attempts ends the read here. quit_flag is still 0, so quit
        ' shows the generic error.
        If verify = False Then GoTo quit
        '--------------------------------------

        verify = False
        For j = 0 To 5
            Dim cmd(7) As Byte
            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            cmd(2) = 2
            cmd(3) = &H20
            cmd(4) = 0
            cmd(5) = 3
            cmd(6) = 0
            cmd(7) = 0
            cmdline = cmd

            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_Set_Configuration2()
                Exit For
            End If
        Next
        If verify = False Then GoTo quit
        '----------------------------------------

        verify = False
        For j = 0 To 5
            Dim cmd(7) As Byte
            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            cmd(2) = 2
            cmd(3) = &H30
            cmd(4) = 0
            cmd(5) = 3
            cmd(6) = 0
            cmd(7) = 0
            cmdline = cmd

            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_Set_Configuration3()
                Exit For
            End If
        Next
        If verify = False Then GoTo quit
        '---------------------------------------

        verify = False
        For j = 0 To 5
            Dim cmd(7) As Byte
            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            cmd(2) = 7
            cmd(3) = &H10
            cmd(4) = 0
            cmd(5) = 3
            cmd(6) = 0
            cmd(7) = 0
            cmdline = cmd

            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_Set_Configuration4()
                Exit For
            End If
        Next
        If verify = False Then GoTo quit
        '---------------------------------------

        verify = False
        For j = 0 To 5
            Dim cmd(7) As Byte
            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            cmd(2) = 7
            cmd(3) = &H0
            cmd(4) = 0
            cmd(5) = 9
            cmd(6) = 0
            cmd(7) = 0
            cmdline = cmd

            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_Set_Configuration5()
                Exit For
            End If
        Next
        If verify = False Then GoTo quit
        '--------------------------------------

        verify = False
        For j = 0 To 5
            Dim cmd(7) As Byte
            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            cmd(2) = 7
            cmd(3) = &H20
            cmd(4) = 0
            cmd(5) = 8
            cmd(6) = 0
            cmd(7) = 0
            cmdline = cmd

            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_LED()
                Exit For
            End If
        Next
        If verify = False Then GoTo quit
        '--------------------------------------
        If BIGPANEL = 1 Then

            ' This block is only requested when BIGPANEL is 1. It uses byte 3 = &H28, the next
            ' value up from the &H20 LED request before it.
            verify = False
            For j = 0 To 5
                Dim cmd(7) As Byte
                cmd(0) = CByte(RelayAddress)
                cmd(1) = 3
                cmd(2) = 7
                cmd(3) = &H28
                cmd(4) = 0
                cmd(5) = 8
                cmd(6) = 0
                cmd(7) = 0
                cmdline = cmd

                If SendSerialData(cmdline) = 1 Then
                    verify = True
                    Call Comm_to_LED58()
                    Exit For
                End If
            Next
            If verify = False Then GoTo quit
        End If
        '----------------------------------------------
        If Inrush_Blk = 1 Then

            ' The inrush block is only read when the version check set Inrush_Blk to 1, which
            ' matches the visibility of GroupBox68 set earlier.
            verify = False
            For j = 0 To 5
                Dim cmd(7) As Byte
                cmd(0) = CByte(RelayAddress)
                cmd(1) = 3
                cmd(2) = 7
                cmd(3) = &H30
                cmd(4) = 0
                cmd(5) = 4
                cmd(6) = 0
                cmd(7) = 0
                cmdline = cmd

                If SendSerialData(cmdline) = 1 Then
                    verify = True
                    Call comm_to_Inrush()
                    Exit For
                End If
            Next
            If verify = False Then GoTo quit
        End If
        '-------------------------------------------
        verify = False
        ' The two protection groups use the same pair of requests. Byte 2 is 3 for G1 and 4 for
        ' G2, byte 3 is 0 and then &H70, and byte 5 is &H63 and then &H11.
        For j = 0 To 5
            Dim cmd(7) As Byte
            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            cmd(2) = 3
            cmd(3) = 0
            cmd(4) = 0
            cmd(5) = &H63
            cmd(6) = 0
            cmd(7) = 0
            cmdline = cmd

            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_Set_ProtectionG1()
                Exit For
            End If
        Next
        If verify = False Then GoTo quit
        '------------------------------------------
        verify = False
        For j = 0 To 5
            Dim cmd(7) As Byte
            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            cmd(2) = 3
            cmd(3) = &H70
            cmd(4) = 0
            cmd(5) = &H11
            cmd(6) = 0
            cmd(7) = 0
            cmdline = cmd

            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_Set_ProtectionG1_p2()
                Exit For
            End If
        Next
        If verify = False Then GoTo quit
        '--------------------------------------------------
        verify = False
        For j = 0 To 5
            Dim cmd(7) As Byte
            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            cmd(2) = 4
            cmd(3) = 0
            cmd(4) = 0
            cmd(5) = &H63
            cmd(6) = 0
            cmd(7) = 0
            cmdline = cmd

            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_Set_ProtectionG2()
                Exit For
            End If
        Next
        If verify = False Then GoTo quit
        '-------------------------------------------
        verify = False
        For j = 0 To 5
            Dim cmd(7) As Byte
            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            cmd(2) = 4
            cmd(3) = &H70
            cmd(4) = 0
            cmd(5) = &H11
            cmd(6) = 0
            cmd(7) = 0
            cmdline = cmd

            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_Set_ProtectionG2_p2()
                ' check_setting_limits runs here, as soon as the last protection block has been
                ' parsed, and runs again after the input and output blocks have arrived.
                check_setting_limits()
                Exit For
            End If
        Next
        If verify = False Then GoTo quit
        '-------------------------------------------------
        verify = False
        For j = 0 To 5
            Dim cmd(7) As Byte
            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            ' Both branches differ only in byte 5: 10 when BIGPANEL is 0 and &H14 (20) otherwise.
            ' Byte 3 is &H40 in both.
            If BIGPANEL = 0 Then
                cmd(2) = 2
                cmd(3) = &H40 'Limited Input
                cmd(4) = 0
                cmd(5) = 10
                cmd(6) = 0
                cmd(7) = 0
            Else
                cmd(2) = 2
                cmd(3) = &H40 'Full Input
                cmd(4) = 0
                cmd(5) = &H14
                cmd(6) = 0
                cmd(7) = 0
            End If
            cmdline = cmd

            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_Set_Input()
                Exit For
            End If
        Next
        If verify = False Then GoTo quit
        '-----------------------------------------------------
        verify = False
        For j = 0 To 5
            Dim cmd(7) As Byte

            cmd(0) = CByte(RelayAddress)
            cmd(1) = 3
            ' As with inputs, only byte 5 differs: &H15 (21) when BIGPANEL is 0 and &H1A (26)
            ' otherwise, with byte 3 at &H6F.
            If BIGPANEL = 0 Then
                cmd(2) = 2
                cmd(3) = &H6F 'Limited Output
                cmd(4) = 0
                cmd(5) = &H15
                cmd(6) = 0
                cmd(7) = 0
            Else
                cmd(2) = 2
                cmd(3) = &H6F 'Full Output
                cmd(4) = 0
                cmd(5) = &H1A
                cmd(6) = 0
                cmd(7) = 0
            End If
            cmdline = cmd

            If SendSerialData(cmdline) = 1 Then
                verify = True
                Call Comm_to_Set_Output()
                Exit For
            End If
        Next
        If verify = False Then GoTo quit
        '-----------------------------------------------
        check_setting_limits()
        ' The controls are only filled once every required block has arrived, in the same order
        ' the file loader uses.
        Set_to_Configuration()
        Set_to_LED()
        Set_to_Protection_G1()
        Set_to_Protection_G1_p2()
        Set_to_Protection_G2()
        Set_to_Protection_G2_p2()
        Set_to_Input()
        Set_to_Output()

        ' On success the port is closed and the UI restored here. Exit Sub then keeps control from
        ' running into the quit label.
        Show_Status1("Read OK", 0)
        Me.Cursor = Cursors.Default
        Enable_buttons()
        SerialPort1.Close()

        Exit Sub
quit:
        ' Only a model-check result of 2 sets quit_flag. Every other failure, including a port
        ' that did not open, shows the generic read error.
        If quit_flag = 1 Then
            Show_Status1("Error! Wrong target relay!", 1)
        Else
            Show_Status1("Read Error", 1)
        End If
        ' Restoring the UI on the error path matches the success path, so the form never stays
        ' with its buttons disabled or the wait cursor showing.
        Me.Cursor = Cursors.Default
        Enable_buttons()
        SerialPort1.Close()

    End Sub

End Class
