Imports System.Reflection
Imports Microsoft.Win32

''' <summary>
''' The settings window (FrmRlySettings1) against the relay stand-in on a virtual serial line, one
''' test per job of the window. The window is opened from the start form as the program opens it;
''' its message boxes and dialogs are answered by a timer on the test's thread (Answering), so the
''' handlers run their own confirmation paths.
''' </summary>
Public Class SettingsWindowTests
    Implements IDisposable

    Const COMM_KEY As String = "SOFTWARE\Dorlaria\AlvaRex\"
    Private line As RelayLine
    Private start As FrmStartupMK2200L
    Private w As FrmRlySettings1

    Public Sub New()
        access_level = 0
        CommPort = ""
        RelayAddress = 1
        BaudRate = 2
        Parity = 0
        StopBit = 0
        DistRecWarning = 0
        Registry.CurrentUser.DeleteSubKeyTree(COMM_KEY, False)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Close_windows()
        SerialPort1.Close()
        If line IsNot Nothing Then line.Dispose()
        Registry.CurrentUser.DeleteSubKeyTree(COMM_KEY, False)
        BIGPANEL = 0
        Device_code = ""
    End Sub

    ''' <summary>Starts the stand-in (in place of one started before) and saves its port as the link's.</summary>
    Private Sub Relay(ByVal ParamArray args As String())
        If line IsNot Nothing Then line.Dispose()
        line = New RelayLine(args)
        CommPort = line.PortName
        WriteToRegistry(RegistryHive.CurrentUser, COMM_KEY, "CommPort", CommPort)
    End Sub

    ''' <summary>Opens the settings window from the start form; its Load reads the relay.</summary>
    Private Sub Open()
        start = New FrmStartupMK2200L
        start.Show()
        start.btnSettings.PerformClick()
        w = Global.AlvaRex.My.MyProject.Forms.FrmRlySettings1
        Application.DoEvents()
    End Sub

    ''' <summary>Closes the program's windows (the start form, settings and status windows).</summary>
    Private Shared Sub Close_windows()
        For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Application.DoEvents()
    End Sub

    ''' <summary>The stand-in's registers from address on, read through the program's link.</summary>
    Private Function Regs(ByVal address As Integer, ByVal count As Integer) As Integer()
        Dim was_open As Boolean = SerialPort1.IsOpen
        Assert.True(OpenSerialPort())
        Dim ok As Integer = SendSerialData(New Byte() {CByte(RelayAddress), 3, CByte(address >> 8), CByte(address And &HFF), 0, CByte(count), 0, 0})
        If Not was_open Then SerialPort1.Close()
        Assert.Equal(1, ok)
        Return Enumerable.Range(0, count).Select(Function(i) CInt(Combine_byte(rx_data(3 + 2 * i), rx_data(4 + 2 * i)))).ToArray()
    End Function

    ''' <summary>Writes the stand-in's registers from address on (function 16) through the program's link.</summary>
    Private Sub Put(ByVal address As Integer, ByVal ParamArray values As Integer())
        Dim frame As New List(Of Byte) From {CByte(RelayAddress), 16, CByte(address >> 8), CByte(address And &HFF), 0, CByte(values.Length), CByte(2 * values.Length)}
        For Each v As Integer In values
            frame.AddRange({CByte(v >> 8), CByte(v And &HFF)})
        Next
        frame.AddRange({0, 0})
        Assert.True(OpenSerialPort())
        Dim ok As Integer = SendSerialData(frame.ToArray())
        SerialPort1.Close()
        Assert.Equal(1, ok)
    End Sub

    ''' <summary>Every relay setting (the X of each X_2 default) by name, as text.</summary>
    Private Shared Function Settings() As Dictionary(Of String, String)
        Return GetType(Default_Module).GetFields().Where(Function(d) d.Name.EndsWith("_2")).
            Select(Function(d) GetType(Global_Module).GetField(d.Name.Substring(0, d.Name.Length - 2))).
            ToDictionary(Function(f) f.Name, Function(f) CStr(f.GetValue(Nothing)))
    End Function

    Private Shared Sub Double_click(ByVal c As Control)
        GetType(Control).GetMethod("OnDoubleClick", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Whether a user sees the control: its tab page is brought to the front first.</summary>
    Private Function Shown(ByVal c As Control) As Boolean
        Dim p As Control = c
        Do Until p Is Nothing OrElse TypeOf p Is TabPage
            p = p.Parent
        Loop
        If p IsNot Nothing Then w.TabControl1.SelectedTab = DirectCast(p, TabPage)
        Application.DoEvents()
        Return c.Visible
    End Function

    ''' <summary>
    ''' Clicks a write button on its page (brought to the front, as a button on a page behind takes
    ''' no click), confirming with OK, and tells the status the window shows.
    ''' </summary>
    Private Function Write(ByVal button As Button) As String
        Assert.True(Shown(button), button.Text)
        Using a As New Answering(Sub(f) Click(f, "OK"))
            button.PerformClick()
            Assert.True(a.Captions.SequenceEqual({"Confirm Write Settings"}), button.Text)
        End Using
        Return w.StatusLabel1.Text
    End Function

    ''' <summary>The relay's clock registers (0x0206-0x0209) as a date and time.</summary>
    Private Function Relay_clock() As DateTime
        Dim c() As Integer = Regs(&H206, 4)
        Return New DateTime(2000 + c(0), c(1) >> 8, c(1) And &HFF, c(2) >> 8, c(2) And &HFF, c(3) \ 1000, c(3) Mod 1000)
    End Function

    ''' <summary>
    ''' A value on each part of the window: the write button of its page, the relay register that
    ''' holds it, and its spin box with the register's scale, or an LED's ILow box (bit 1).
    ''' </summary>
    Private Function Parts() As (Button As Button, Reg As Integer, Box As NumericUpDown, Scale As Integer, Led As CheckBox)()
        Return {(w.btnWriteConfSet, &H200, w.ctrLCTPri, 1, Nothing),
                (w.btnWriteConfSet, &H731, w.ctrInrH2Ratio, 10, Nothing),
                (w.btnWriteLEDSet, &H720, Nothing, 0, w.ctrLED1_ILow),
                (w.btnWriteLED58Set, &H728, Nothing, 0, w.ctrLED5_ILow),
                (w.btnWriteProGrp1Set, &H311, w.ctrILowThreshold_G1, 100, Nothing),
                (w.btnWriteProGrp1Set_pg2, &H371, w.ctrARtD1_G1, 100, Nothing),
                (w.btnWriteProGrp2Set, &H411, w.ctrILowThreshold_G2, 100, Nothing),
                (w.btnWriteProGrp2Set_pg2, &H471, w.ctrARtD1_G2, 100, Nothing),
                (w.btnWriteInputSet, &H243, w.ctrIp1AuxTimer, 100, Nothing),
                (w.btnWriteInputSet, &H24D, w.ctrIp3AuxTimer, 100, Nothing),
                (w.btnWriteOutputSet, &H279, w.ctrOp2CBFP_Dly, 100, Nothing),
                (w.btnWriteOutputSet, &H288, w.ctrOp5CBFP_Dly, 100, Nothing)}
    End Function

    ' Two sets of values for the parts, in the registers' units
    Private Shared ReadOnly Values_a As Integer() = {400, 155, 2, 2, 350, 250, 450, 150, 300, 400, 70, 80}
    Private Shared ReadOnly Values_b As Integer() = {600, 250, 0, 0, 550, 350, 650, 250, 500, 600, 90, 30}

    ''' <summary>What the window shows for each part, in the registers' units.</summary>
    Private Function Shown_values() As Integer()
        Return Parts().Select(Function(p) If(p.Box Is Nothing, If(p.Led.Checked, 2, 0), CInt(p.Box.Value * p.Scale))).ToArray()
    End Function

    ''' <summary>Changes each part of the window to these values, as a user would.</summary>
    Private Sub Change(ByVal values As Integer())
        Dim p = Parts()
        For i As Integer = 0 To p.Length - 1
            If p(i).Box Is Nothing Then p(i).Led.Checked = values(i) <> 0 Else p(i).Box.Value = CDec(values(i) / p(i).Scale)
        Next
    End Sub

    ''' <summary>Puts these values into the parts' registers of the stand-in.</summary>
    Private Sub Put_values(ByVal values As Integer())
        Dim p = Parts()
        For i As Integer = 0 To p.Length - 1
            Put(p(i).Reg, values(i))
        Next
    End Sub

    ''' <summary>The values the stand-in holds for the parts (bit 1 only for an LED).</summary>
    Private Function Relay_values() As Integer()
        Return Parts().Select(Function(p) Regs(p.Reg, 1)(0) And If(p.Box Is Nothing, 2, &HFFFF)).ToArray()
    End Function

    ''' <summary>Runs a File menu item, answering its file dialog with this file.</summary>
    Private Sub File_menu(ByVal item As ToolStripMenuItem, ByVal file As String, ByVal button As String)
        Using New Answering(Sub(f)
                                Find(Of ComboBox)(f, Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle <> ComboBoxStyle.DropDownList).Text = file
                                Click(f, button)
                            End Sub)
            item.PerformClick()
        End Using
    End Sub

    <Fact>
    Public Sub the_communication_settings_are_saved_shown_in_the_status_bar_and_kept_after_a_restart()
        Relay("--address", "7")
        Registry.CurrentUser.DeleteSubKeyTree(COMM_KEY)     ' nothing saved yet
        CommPort = "none"
        Open()
        Assert.Equal("Read Error", w.StatusLabel1.Text)

        ' Tools menu: the stand-in's port is in the dialog's list
        Using New Answering(Sub(f)
                                Dim d As Frm_comm_setting = DirectCast(f, Frm_comm_setting)
                                d.ctrCommPort.SelectedItem = line.PortName
                                d.ctrBaudRate.SelectedIndex = 4
                                d.ctrParity.SelectedIndex = 1
                                d.ctrStopBit.SelectedIndex = 1
                                d.ctrRelayAddress.Value = 7
                                d.OK_Button.PerformClick()
                            End Sub)
            w.CommunicationSettingToolStripMenuItem.PerformClick()
        End Using
        Dim saved As String = "Address: 7  Baud Rate: 38400bps  Parity: Even  Stop bit: 2  Port: " & line.PortName
        Assert.Equal(saved, w.StatusLabel2.Text)

        ' A double click on the settings in the status bar opens the dialog on what was saved.
        ' Parity goes back to None: a pseudo-terminal carries none, and Mono refuses to reopen
        ' one with parity.
        Dim shown As String = Nothing
        Using New Answering(Sub(f)
                                Dim d As Frm_comm_setting = DirectCast(f, Frm_comm_setting)
                                shown = String.Join(" ", d.ctrCommPort.Text, d.ctrBaudRate.Text, d.ctrParity.Text, d.ctrStopBit.Text, d.ctrRelayAddress.Value)
                                d.ctrParity.SelectedIndex = 0
                                d.OK_Button.PerformClick()
                            End Sub)
            Double_click(w.StatusLabel2)
        End Using
        Assert.Equal(line.PortName & " 38400 Even 2 7", shown)
        saved = saved.Replace("Even", "None")
        Assert.Equal(saved, w.StatusLabel2.Text)

        ' A restart starts from what was saved, and reaches the relay at address 7
        Close_windows()
        CommPort = ""
        RelayAddress = 1
        BaudRate = 2
        StopBit = 0
        Open()
        Assert.Equal(saved, w.StatusLabel2.Text)
        Assert.Equal("Read OK", w.StatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub opening_the_window_reads_the_relay_and_shows_the_parts_the_device_has()
        ' A big-panel relay with inrush blocking fills every page with its own values
        Relay("--device", "00020300", "--version", "00011000")
        Open()
        Put_values(Values_a)
        Close_windows()
        Open()
        Assert.Equal("Read OK", w.StatusLabel1.Text)
        Assert.Equal(Values_a, Shown_values())
        Assert.Equal(HorizontalAlignment.Left, w.ctrLCTPri.TextAlign)     ' under Mono, else hidden by the spin buttons
        Assert.Equal(Now.ToString("dd/MM/yyyy"), w.ctrReadDate.Text)
        Assert.True(w.TabControl1.TabPages.Contains(w.TabPage9))
        Assert.True(Shown(w.GroupBox59) And Shown(w.ctrLED1_Input3) And Shown(w.GroupBox68))

        ' A small-panel relay without it: LEDs 5-8, inputs 3-4, output 5 and inrush are hidden
        Close_windows()
        Relay("--device", "00020100", "--version", "00010FFF")
        Open()
        Assert.Equal("Read OK", w.StatusLabel1.Text)
        Assert.False(w.TabControl1.TabPages.Contains(w.TabPage9))
        Assert.False(Shown(w.GroupBox59) Or Shown(w.ctrLED1_Input3) Or Shown(w.GroupBox68))

        ' Another kind of device, then no relay on the line
        Close_windows()
        Relay("--device", "00090900")
        Open()
        Assert.Equal("Error! Wrong target relay!", w.StatusLabel1.Text)
        Close_windows()
        line.StopRelay()
        Open()
        Assert.Equal("Read Error", w.StatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub Read_from_Relay_reads_it_again_on_demand()
        Relay()
        Open()
        Put_values(Values_b)
        w.btnReadFrmRelay.PerformClick()
        Assert.Equal("Read OK", w.StatusLabel1.Text)
        Assert.Equal(Values_b, Shown_values())
        Assert.True(w.TabControl1.TabPages.Contains(w.TabPage9))

        ' The relay now says it is a small-panel one without inrush blocking, then another device
        Put(0, &H2, &H100, &H1, 0)
        w.btnReadFrmRelay.PerformClick()
        Assert.Equal("Read OK", w.StatusLabel1.Text)
        Assert.False(w.TabControl1.TabPages.Contains(w.TabPage9) Or Shown(w.GroupBox68))
        Put(0, &H9, &H900)
        w.btnReadFrmRelay.PerformClick()
        Assert.Equal("Error! Wrong target relay!", w.StatusLabel1.Text)
    End Sub

    <Fact>
    Public Sub each_write_button_sends_its_page_after_confirmation_and_a_new_read_shows_it()
        ' The relay's settings blocks hold assorted words, so the window holds more than defaults
        Relay()
        Dim rnd As New Random(5)
        For Each block In {(&H200, 6), (&H20A, 6), (&H220, 3), (&H230, 3), (&H700, 9), (&H710, 3), (&H720, 20),
                           (&H300, &H63), (&H370, &H11), (&H400, &H63), (&H470, &H11), (&H240, 20), (&H26F, &H1A)}
            Put(block.Item1, Enumerable.Range(0, block.Item2).Select(Function(i) {0, 1, 2, 3, 5, 50, 150, 250, &H101, &H8203}(rnd.Next(10))).ToArray())
        Next
        Open()
        ' Cancel writes nothing
        w.ctrLCTPri.Value = 700
        Using a As New Answering(Sub(f) Click(f, "Cancel"))
            w.btnWriteConfSet.PerformClick()
            Assert.Equal({"Confirm Write Settings"}, a.Captions)
        End Using
        Assert.NotEqual(700, Regs(&H200, 1)(0))

        ' Each button, its page
        Dim p = Parts()
        Change(Values_a)
        For i As Integer = 0 To p.Length - 1
            Assert.Equal("Write OK", Write(p(i).Button))
            Assert.True(Values_a(i) = Relay_values()(i), "written by " & p(i).Button.Text)
        Next

        ' The configuration carries the PC's date and time only with its box ticked
        Put(&H206, 1, &H101, 0, 0)
        w.ctrSynTime.Checked = False
        Assert.Equal("Write OK", Write(w.btnWriteConfSet))
        Assert.Equal(2001, Relay_clock().Year)
        w.ctrSynTime.Checked = True
        Assert.Equal("Write OK", Write(w.btnWriteConfSet))
        Assert.InRange((Now - Relay_clock()).TotalSeconds, -1, 2)

        ' Write All: every page, and a new read gives back every setting as written
        Change(Values_b)
        Assert.Equal("Write OK", Write(w.btnWriteAllSet))
        Assert.Equal(Values_b, Relay_values())
        Dim written As Dictionary(Of String, String) = Settings()
        Close_windows()
        Open()
        Assert.Equal(Values_b, Shown_values())
        Dim read As Dictionary(Of String, String) = Settings()
        Assert.Empty(written.Where(Function(s) read(s.Key) <> s.Value).Select(Function(s) s.Key & " " & s.Value & " read " & read(s.Key)))
    End Sub

    <Fact>
    Public Sub saved_settings_load_back_into_the_window_and_a_stray_value_takes_its_default()
        Relay()
        Open()
        Dim file As String = IO.Path.Combine(IO.Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".txt")
        Change(Values_a)
        File_menu(w.ToolStripMenuItem12, file, "Save")
        Assert.Equal("File Saving OK", w.StatusLabel1.Text)
        Change(Values_b)
        File_menu(w.ToolStripMenuItem11, file, "Open")
        Assert.Equal("File Loading OK", w.StatusLabel1.Text)
        Assert.Equal(Values_a, Shown_values())

        IO.File.WriteAllText(file, IO.File.ReadAllText(file).Replace("LCTPri=400", "LCTPri=20000"))
        File_menu(w.ToolStripMenuItem11, file, "Open")
        IO.File.Delete(file)
        Assert.Equal(CDec(LCTPri_2), w.ctrLCTPri.Value)
        Assert.Equal(Values_a.Skip(1), Shown_values().Skip(1))
    End Sub

    <Fact>
    Public Sub Reset_Relay_Password_sends_its_command_after_confirmation()
        Relay("--verbose")
        Open()
        Using New Answering(Sub(f) Click(f, "Cancel"))
            w.ResetRelayPasswordToolStripMenuItem.PerformClick()
        End Using
        Assert.Equal("Read OK", w.StatusLabel1.Text)
        Using a As New Answering(Sub(f) Click(f, "OK"))
            w.ResetRelayPasswordToolStripMenuItem.PerformClick()
            Assert.Equal({"Confirm Reset Password"}, a.Captions)
        End Using
        Assert.Equal("Reset Password OK", w.StatusLabel1.Text)
        Assert.True(Wait_for(Function() line.Output.Contains("password reset to 0000"), 2))
        Assert.Single(line.Output.Split(ControlChars.Lf).Where(Function(l) l.Contains("password reset")))
    End Sub

    <Fact>
    Public Sub the_time_sync_button_sets_the_relays_clock_to_the_PCs()
        Relay()
        Open()
        Put(&H206, 1, &H203, &H405, 6000)
        Assert.Equal(2001, Relay_clock().Year)
        w.btnSynAllRelay.PerformClick()
        Assert.Equal("Synchronize date && time command sent", w.StatusLabel1.Text)
        Assert.InRange((Now - Relay_clock()).TotalSeconds, -1, 2)
    End Sub

    <Fact>
    Public Sub a_double_click_on_the_port_label_closes_the_port_unless_auto_update_holds_it()
        Relay()
        Open()
        Assert.True(OpenSerialPort())
        Assert.True(Wait_for(Function() w.StatusLabel3.Text = "Port: Open", 3))
        Double_click(w.StatusLabel3)
        Assert.False(SerialPort1.IsOpen)
        Assert.True(Wait_for(Function() w.StatusLabel3.Text = "Port: Close", 3))

        ' While the status window updates on its own, the port stays open
        start.btnStatus.PerformClick()
        Dim status As FrmRlyStatus1 = Global.AlvaRex.My.MyProject.Forms.FrmRlyStatus1
        status.ctrAutoUpdate.Checked = True
        Assert.True(Wait_for(Function() w.StatusLabel3.Text = "Port: Open", 5))
        Double_click(w.StatusLabel3)
        Assert.True(SerialPort1.IsOpen)
    End Sub

    <Fact>
    Public Sub the_window_applies_its_field_rules_as_a_user_meets_them()
        Relay()
        Open()
        ' Yes/No enables a function's settings; an input's function shows only its own options
        w.ctrILowNo_G1.Checked = True
        Assert.False(w.ctrILowThreshold_G1.Enabled)
        w.ctrILowYes_G1.Checked = True
        Assert.True(w.ctrILowThreshold_G1.Enabled)
        w.ctrLED2Yes.Checked = False
        w.ctrLED2Yes.Checked = True
        Assert.True(w.ctrLED2_Aux3.Enabled And w.ctrLED2_Aux4.Enabled)
        w.ctrIp1Func.SelectedIndex = 1
        Assert.True(Shown(w.ctrIp1AuxTimer) And Not Shown(w.ctrIp1BlkILow))
        w.ctrIp1Func.SelectedIndex = 4
        Assert.True(Shown(w.ctrIp1BlkILow) And Not Shown(w.ctrIp1AuxTimer))

        ' The spin buttons step by 0.01 below 1, 0.1 above (VarStep), and by 1 below 1000, 5 above
        ' (CTStep)
        For Each c In {(w.ctrILowThreshold_G1, 0.98D, {0.99D, 1D, 1.1D, 1D, 0.99D}),
                       (w.ctrLCTPri, 998D, {999D, 1000D, 1005D, 1000D, 999D})}
            c.Item1.Value = c.Item2
            Dim seen As New List(Of Decimal)
            For Each up As Boolean In {True, True, True, False, False}
                If up Then c.Item1.UpButton() Else c.Item1.DownButton()
                seen.Add(c.Item1.Value)
            Next
            Assert.Equal(c.Item3, seen)
        Next
        ' A ratio typed above 1000 rounds to a multiple of five: 1001 typed at 1000 gives 1000
        w.ctrLCTPri.Value = 1000D
        GetType(Control).GetMethod("OnKeyPress", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(w.ctrLCTPri, {New KeyPressEventArgs("1"c)})
        w.ctrLCTPri.Value = 1001D
        Assert.Equal(1000D, w.ctrLCTPri.Value)
        Assert.Equal(2, w.ctrILowThreshold_G1.DecimalPlaces)

        ' A new number of disturbance records warns once; "None" turns the record settings off
        Dim other As Integer = If(DistRecno = 1, 2, 1)
        Using a As New Answering(Sub(f) Click(f, "OK"))
            w.ctrDistRecNo.SelectedIndex = other
            w.ctrDistRecNo.SelectedIndex = 5
            Assert.Single(a.Captions)
        End Using
        Assert.Equal(8.5D, w.ctrDistPreTime.Maximum)
        w.ctrDistRecNo.SelectedIndex = 0
        Assert.False(w.ctrDistPreTime.Enabled)
    End Sub

End Class
