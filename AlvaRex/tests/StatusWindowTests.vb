''' <summary>
''' The relay status window (FrmRlyStatus1) against the relay stand-in on a virtual serial line:
''' one test per job of the window, and the refused remote trip. The window's own confirmation
''' message boxes are answered by a timer on the test's thread (Answering), so the handlers run
''' their real confirm path.
''' </summary>
Public Class StatusWindowTests
    Implements IDisposable

    Private ReadOnly lines As New List(Of RelayLine)
    Private window As FrmRlyStatus1

    Public Sub New()
        access_level = 0
        allow_remote_trip = False
        Global_Module.DateFormat = 0
        Global_Module.TimeFormat = 1
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If window IsNot Nothing AndAlso Not window.IsDisposed Then window.Close()
        SerialPort1.Close()
        For Each line As RelayLine In lines
            line.Dispose()
        Next
        access_level = 0
        allow_remote_trip = False
        BIGPANEL = 0
    End Sub

    ''' <summary>
    ''' Starts the stand-in and opens the window on it, as from the start form. The link is set
    ''' after the window's Load, which reads the saved communication settings.
    ''' </summary>
    Private Function Open_window(ByVal w As FrmRlyStatus1, ByVal ParamArray relayArgs As String()) As RelayLine
        Dim line As New RelayLine(relayArgs)
        lines.Add(line)
        window = w
        window.Show()
        CommPort = line.PortName
        RelayAddress = 1
        BaudRate = 2
        Parity = 0
        StopBit = 0
        Application.DoEvents()
        Return line
    End Function

    ''' <summary>Sets a real-time current of the stand-in (function 16 to 0x010E + 2*phase).</summary>
    Private Shared Sub Set_current(ByVal phase As Integer, ByVal amps As Double)
        Dim value As UInteger = CUInt(Math.Round(amps * 100))
        Dim frame() As Byte = {CByte(RelayAddress), 16, 1, CByte(&HE + 2 * phase), 0, 2, 4,
                               0, 0, CByte(value >> 8), CByte(value And &HFF), 0, 0}
        Assert.True(OpenSerialPort())
        Assert.Equal(1, SendSerialData(frame))
    End Sub

    <Fact>
    Public Sub Update_Now_shows_the_status_and_records_and_a_silent_relay_changes_nothing()
        Dim line As RelayLine = Open_window(New FrmRlyStatus1(), "--device", "00020300", "--il1", "12.34",
            "--il2", "5.5", "--il3", "7", "--i0", "0.25", "--freq", "49.98", "--thermal", "42",
            "--inputs", "5", "--group", "2", "--records", "3", "--cb-open-ms", "41", "--cb-ops", "7")

        window.BtnUpdateStatus.PerformClick()

        Assert.Equal(Color.Black, window.StatusLabel1.ForeColor)
        Assert.Equal("12.34", window.lbl_IL1.Text)
        Assert.Equal("5.50", window.lbl_IL2.Text)
        Assert.Equal("7.00", window.lbl_IL3.Text)
        Assert.Equal("0.25", window.lbl_I0.Text)
        Assert.Equal("12.34", window.lbl_IL1_Max.Text)
        Assert.Equal("7.00", window.lbl_IL3_Avg.Text)
        Assert.Equal("2.08", window.lbl_I2.Text)
        Assert.Equal("49.98", window.lbl_Freq.Text)
        Assert.Equal("42", window.lbl_Thermal.Text)
        Assert.Equal("2", window.lbl_ActiveGrp.Text)
        Assert.Equal("On", window.lbl_Input1.Text)
        Assert.Equal("Off", window.lbl_Input2.Text)
        Assert.Equal("On", window.lbl_Input3.Text)
        Assert.True(window.lbl_Input3.Visible And window.lbl_LED8.Visible And window.lbl_Rly5.Visible)
        Assert.Equal("Off", window.lbl_Rly1.Text)
        Assert.NotEqual(Color.Red, window.lbl_TripLED.BackColor)
        Assert.Equal("Normal", window.lbl_Rlystatus.Text)
        Assert.Contains("Breaker: Closed", window.lbl_Rlystatus2.Text)
        Assert.Equal("41", window.lbl_cb_opening_time.Text)
        Assert.Equal("7", window.lbl_cb_operations.Text)
        Assert.Equal(3, window.ListBox1.Items.Count)
        Assert.Matches("^\d\d/\d\d/20\d\d \d\d:\d\d:\d\d\.\d{3}  I> Trip$", CStr(window.ListBox1.Items(0)))

        window.ListBox1.SelectedIndex = 1
        Assert.True(window.TextBox2.Visible)
        Assert.Contains("I> Trip", window.TextBox2.Text)
        Assert.Contains("12.34 A", window.TextBox2.Text)
        Assert.Contains("49.98 Hz", window.TextBox2.Text)

        ' The relay stops answering: an error in the status bar, every value stays
        line.StopRelay()
        window.BtnUpdateStatus.PerformClick()
        Assert.Equal(Color.Red, window.StatusLabel1.ForeColor)
        Assert.StartsWith("Error", window.StatusLabel1.Text)
        Assert.Equal("12.34", window.lbl_IL1.Text)
        Assert.Equal("42", window.lbl_Thermal.Text)
        Assert.Equal(3, window.ListBox1.Items.Count)
    End Sub

    <Fact>
    Public Sub Auto_Update_repeats_at_the_interval_until_StopAutoUpdate()
        ' StopAutoUpdate works on the program's own instance of the window
        Open_window(AlvaRex.My.MyProject.Forms.FrmRlyStatus1, "--device", "00020100", "--il1", "12.34")

        ' The interval box steps like the settings window's: from 1 s one step down is 0.99 s
        window.ctrAutoUpdateInterval.Value = 1D
        window.ctrAutoUpdateInterval.DownButton()
        Assert.Equal(0.99D, window.ctrAutoUpdateInterval.Value)
        Assert.Equal(2, window.ctrAutoUpdateInterval.DecimalPlaces)
        Assert.Equal(990, window.Timer1.Interval)
        window.ctrAutoUpdateInterval.Value = 0.5D

        window.ctrAutoUpdate.Checked = True
        Assert.True(Wait_for(Function() window.lbl_IL1.Text = "12.34", 10))
        Assert.False(window.lbl_LED5.Visible)          ' a small panel
        Set_current(0, 20)
        Assert.True(Wait_for(Function() window.lbl_IL1.Text = "20.00", 10))

        StopAutoUpdate()
        Assert.False(window.ctrAutoUpdate.Checked)
        Assert.False(window.Timer1.Enabled)
        Set_current(0, 30)
        Assert.False(Wait_for(Function() window.lbl_IL1.Text = "30.00", 2))
    End Sub

    <Fact>
    Public Sub each_command_asks_is_sent_and_the_update_shows_its_effect()
        Open_window(New FrmRlyStatus1(), "--il1", "10", "--thermal", "90", "--records", "3")
        Set_current(0, 30)
        Set_current(0, 10)
        window.BtnUpdateStatus.PerformClick()
        Assert.Equal("30.00", window.lbl_IL1_Max.Text)

        Using answer As New Answering(Sub(f) Click(f, "Cancel"))
            window.btnRstThml.PerformClick()
            Assert.Equal(1, answer.Captions.Count)
        End Using
        Assert.Equal("90", window.lbl_Thermal.Text)

        Using answer As New Answering(Sub(f) Click(f, "OK"))
            window.btnRstMaxAvg.PerformClick()
            Assert.Equal("10.00", window.lbl_IL1_Max.Text)

            window.btnRstThml.PerformClick()
            Assert.Equal("0", window.lbl_Thermal.Text)

            window.ListBox1.SelectedIndex = 1
            window.btnDeleteSelectedRCRD.PerformClick()
            Assert.Equal(2, window.ListBox1.Items.Count)

            window.ControlTripToolStripMenuItem.PerformClick()
            Assert.Equal("On", window.lbl_Rly1.Text)
            Assert.Equal(Color.Red, window.lbl_TripLED.BackColor)
            Assert.Equal(Color.Red, window.lbl_LED1.BackColor)
            Assert.Contains("Remote Trip", window.lbl_Rlystatus.Text)
            Assert.Contains("Breaker: Open", window.lbl_Rlystatus2.Text)
            Assert.Equal("1", window.lbl_cb_operations.Text)
            Assert.Equal(3, window.ListBox1.Items.Count)
            Assert.EndsWith("Remote Trip", CStr(window.ListBox1.Items(0)))

            window.btnDeleteAllRCRD.PerformClick()
            Assert.Equal(0, window.ListBox1.Items.Count)
            Assert.Equal(5, answer.Captions.Count)
        End Using
    End Sub

    <Fact>
    Public Sub Remote_Trip_is_refused_to_a_user_level_login_unless_allowed()
        Open_window(New FrmRlyStatus1())
        access_level = 1
        allow_remote_trip = False
        Using answer As New Answering(Sub(f) Click(f, "OK"))
            window.ControlTripToolStripMenuItem.PerformClick()
            Assert.Equal({"Remote Trip"}, answer.Captions.ToArray())
        End Using
        window.BtnUpdateStatus.PerformClick()
        Assert.Equal("Off", window.lbl_Rly1.Text)
        Assert.Equal(0, window.ListBox1.Items.Count)

        allow_remote_trip = True
        Using answer As New Answering(Sub(f) Click(f, "OK"))
            window.ControlTripToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("On", window.lbl_Rly1.Text)
    End Sub

    <Fact>
    Public Sub the_thermal_label_shows_the_relays_alarm_and_trip_levels()
        Open_window(New FrmRlyStatus1(), "--thermal", "50", "--thml-alarm", "70", "--thml-trip", "90")
        window.BtnUpdateStatus.PerformClick()
        Assert.Equal("50", window.lbl_Thermal.Text)
        Dim plain As Color = window.lbl_Thermal.BackColor

        window.lbl_Thermal.Text = "75"
        Assert.Equal(Color.Yellow, window.lbl_Thermal.BackColor)
        window.lbl_Thermal.Text = "90"
        Assert.Equal(Color.Red, window.lbl_Thermal.BackColor)
        window.lbl_Thermal.Text = "69"
        Assert.Equal(plain, window.lbl_Thermal.BackColor)
        Assert.NotEqual(Color.Yellow, plain)
    End Sub

    <Fact>
    Public Sub Communication_Settings_About_and_Exit_and_closing_releases_the_port()
        Dim line As RelayLine = Open_window(New FrmRlyStatus1())
        Using answer As New Answering(Sub(f) Click(f, "Cancel"))
            window.CommunicationSettingToolStripMenuItem.PerformClick()
            Assert.Equal({"Communication Settings"}, answer.Captions.ToArray())
        End Using
        ' The dialog reads the saved settings (the window shows them); the test's line is set again
        Assert.StartsWith("Address: " & RelayAddress & "  Baud Rate: " & BRATE(BaudRate), window.StatusLabel2.Text)
        CommPort = line.PortName
        RelayAddress = 1

        Using answer As New Answering(Sub(f) Click(f, "OK"))
            window.AboutToolStripMenuItem.PerformClick()
            Assert.Equal({"About"}, answer.Captions.ToArray())
        End Using

        window.ctrAutoUpdate.Checked = True
        Assert.True(Wait_for(Function() SerialPort1.IsOpen And window.StatusLabel1.Text.StartsWith("Update OK"), 10))
        window.ToolStripMenuItem15.PerformClick()
        Assert.True(window.IsDisposed)
        Assert.False(window.Timer1.Enabled)
        Assert.False(SerialPort1.IsOpen)
    End Sub

End Class
