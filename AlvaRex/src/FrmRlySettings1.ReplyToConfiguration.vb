' Switches the LED settings layout between a large and a small panel, and unpacks configuration
' replies held in rx_data into setting variables. ShowBigPanelSettings and HideBigPanelSettings
' mirror each other: one moves rows and shows controls, and the other undoes it. Each Comm_to_*
' routine reads fixed byte offsets in rx_data, using Combine_byte to join two adjacent bytes into
' one value. Comm_to_Set_Configuration1 also stores the device clock in the read_* fields and then
' calls Show_date_time, which needs DateFormat and TimeFormat already set.
Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds the clock year, or 0 when the year byte is 200 or more; Show_date_time treats 0 as "no
    ''' timestamp" and blanks both date and time boxes.
    ''' </summary>
    Dim read_year
    Dim read_month As Integer
    Dim read_day As Integer
    Dim read_hour As Integer
    Dim read_minute As Integer
    ''' <summary>
    ''' Whole seconds taken from a two-byte field; see the conversion in Comm_to_Set_Configuration1.
    ''' </summary>
    Dim read_sec As Integer

    ''' <summary>
    ''' Checkbox rows for LEDs 3 and 4; both panel routines reposition them the same way as the LED
    ''' 1 and 2 rows.
    ''' </summary>
    Friend WithEvents ctrLED4_TCSAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_RecloserBlock As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_ThmlOLTrip As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_RecloserRun As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_CBFail As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_Aux2 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_ThmlOLAlrm As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_Input4 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_Input3 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_Aux1 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_TCSAlarm As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_RecloserBlock As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_ThmlOLTrip As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_RecloserRun As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_CBFail As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_Aux2 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_ThmlOLAlrm As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_Input4 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_Input3 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_Aux1 As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Shown and hidden together with GroupBox1 and GroupBox58 when the panel size changes.
    ''' </summary>
    Friend WithEvents GroupBox59 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' Inserted into TabControl1 for the large panel and removed for the small one.
    ''' </summary>
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage

    ''' <summary>
    ''' Makes room for Input3 and Input4 by moving each LED's Aux1 to TCSAlarm rows down 44 pixels,
    ''' which is two 22-pixel rows. For example, Aux1 moves from y=103 to 147, and Input3 and Input4
    ''' take y=103 and 125.
    ''' </summary>
    Private Sub ShowBigPanelSettings()
        GroupBox1.Visible = True
        GroupBox58.Visible = True
        GroupBox59.Visible = True

        ctrLED1_Aux1.Location = New Point(89, 147)
        ctrLED1_Aux2.Location = New Point(89, 169)
        ctrLED1_ThmlOLAlrm.Location = New Point(89, 191)
        ctrLED1_ThmlOLTrip.Location = New Point(89, 213)
        ctrLED1_CBFail.Location = New Point(89, 235)
        ctrLED1_RecloserRun.Location = New Point(89, 257)
        ctrLED1_RecloserBlock.Location = New Point(89, 279)
        ctrLED1_TCSAlarm.Location = New Point(89, 301)
        ctrLED1_Input3.Location = New Point(89, 103)
        ctrLED1_Input4.Location = New Point(89, 125)
        ctrLED1_Input3.Visible = True
        ctrLED1_Input4.Visible = True

        ctrLED2_Aux1.Location = New Point(89, 147)
        ctrLED2_Aux2.Location = New Point(89, 169)
        ctrLED2_ThmlOLAlrm.Location = New Point(89, 191)
        ctrLED2_ThmlOLTrip.Location = New Point(89, 213)
        ctrLED2_CBFail.Location = New Point(89, 235)
        ctrLED2_RecloserRun.Location = New Point(89, 257)
        ctrLED2_RecloserBlock.Location = New Point(89, 279)
        ctrLED2_TCSAlarm.Location = New Point(89, 301)
        ctrLED2_Input3.Location = New Point(89, 103)
        ctrLED2_Input4.Location = New Point(89, 125)
        ctrLED2_Input3.Visible = True
        ctrLED2_Input4.Visible = True

        ctrLED3_Aux1.Location = New Point(89, 147)
        ctrLED3_Aux2.Location = New Point(89, 169)
        ctrLED3_ThmlOLAlrm.Location = New Point(89, 191)
        ctrLED3_ThmlOLTrip.Location = New Point(89, 213)
        ctrLED3_CBFail.Location = New Point(89, 235)
        ctrLED3_RecloserRun.Location = New Point(89, 257)
        ctrLED3_RecloserBlock.Location = New Point(89, 279)
        ctrLED3_TCSAlarm.Location = New Point(89, 301)
        ctrLED3_Input3.Location = New Point(89, 103)
        ctrLED3_Input4.Location = New Point(89, 125)
        ctrLED3_Input3.Visible = True
        ctrLED3_Input4.Visible = True

        ctrLED4_Aux1.Location = New Point(89, 147)
        ctrLED4_Aux2.Location = New Point(89, 169)
        ctrLED4_ThmlOLAlrm.Location = New Point(89, 191)
        ctrLED4_ThmlOLTrip.Location = New Point(89, 213)
        ctrLED4_CBFail.Location = New Point(89, 235)
        ctrLED4_RecloserRun.Location = New Point(89, 257)
        ctrLED4_RecloserBlock.Location = New Point(89, 279)
        ctrLED4_TCSAlarm.Location = New Point(89, 301)
        ctrLED4_Input3.Location = New Point(89, 103)
        ctrLED4_Input4.Location = New Point(89, 125)
        ctrLED4_Input3.Visible = True
        ctrLED4_Input4.Visible = True

        ' The layout above is reapplied on every call, but the tab is inserted only once. If
        ' TabPage9 is already present, the tab and button labels are also left unchanged.
        If TabControl1.Controls.Contains(TabPage9) Then
            Exit Sub
        Else
            TabPage6.Text = "LED 1-4"
            btnWriteLEDSet.Text = "Write LED 1-4 Settings"
            ' Index 2 places the extra page third in the tab order.
            TabControl1.TabPages.Insert(2, TabPage9)
        End If
    End Sub

    ''' <summary>
    ''' Reverses ShowBigPanelSettings by hiding Input3 and Input4 and moving the remaining rows up
    ''' 44 pixels, so Aux1 starts at y=103 again.
    ''' </summary>
    Private Sub HideBigPanelSettings()
        GroupBox1.Visible = False
        GroupBox58.Visible = False
        GroupBox59.Visible = False

        ctrLED1_Input3.Visible = False
        ctrLED1_Input4.Visible = False

        ctrLED1_Aux1.Location = New Point(89, 103)
        ctrLED1_Aux2.Location = New Point(89, 125)
        ctrLED1_ThmlOLAlrm.Location = New Point(89, 147)
        ctrLED1_ThmlOLTrip.Location = New Point(89, 169)
        ctrLED1_CBFail.Location = New Point(89, 191)
        ctrLED1_RecloserRun.Location = New Point(89, 213)
        ctrLED1_RecloserBlock.Location = New Point(89, 235)
        ctrLED1_TCSAlarm.Location = New Point(89, 257)

        ctrLED2_Input3.Visible = False
        ctrLED2_Input4.Visible = False

        ctrLED2_Aux1.Location = New Point(89, 103)
        ctrLED2_Aux2.Location = New Point(89, 125)
        ctrLED2_ThmlOLAlrm.Location = New Point(89, 147)
        ctrLED2_ThmlOLTrip.Location = New Point(89, 169)
        ctrLED2_CBFail.Location = New Point(89, 191)
        ctrLED2_RecloserRun.Location = New Point(89, 213)
        ctrLED2_RecloserBlock.Location = New Point(89, 235)
        ctrLED2_TCSAlarm.Location = New Point(89, 257)

        ctrLED3_Input3.Visible = False
        ctrLED3_Input4.Visible = False

        ctrLED3_Aux1.Location = New Point(89, 103)
        ctrLED3_Aux2.Location = New Point(89, 125)
        ctrLED3_ThmlOLAlrm.Location = New Point(89, 147)
        ctrLED3_ThmlOLTrip.Location = New Point(89, 169)
        ctrLED3_CBFail.Location = New Point(89, 191)
        ctrLED3_RecloserRun.Location = New Point(89, 213)
        ctrLED3_RecloserBlock.Location = New Point(89, 235)
        ctrLED3_TCSAlarm.Location = New Point(89, 257)

        ctrLED4_Input3.Visible = False
        ctrLED4_Input4.Visible = False

        ctrLED4_Aux1.Location = New Point(89, 103)
        ctrLED4_Aux2.Location = New Point(89, 125)
        ctrLED4_ThmlOLAlrm.Location = New Point(89, 147)
        ctrLED4_ThmlOLTrip.Location = New Point(89, 169)
        ctrLED4_CBFail.Location = New Point(89, 191)
        ctrLED4_RecloserRun.Location = New Point(89, 213)
        ctrLED4_RecloserBlock.Location = New Point(89, 235)
        ctrLED4_TCSAlarm.Location = New Point(89, 257)

        TabPage6.Text = "LED"
        btnWriteLEDSet.Text = "Write LED Settings"
        TabControl1.TabPages.Remove(TabPage9)
    End Sub
    ''' <summary>
    ''' Reads the general configuration reply. The byte positions are fixed, so any change to the
    ''' frame layout must be matched here.
    ''' </summary>
    Private Sub Comm_to_Set_Configuration1()
        LCTPri = Combine_byte(rx_data(3), rx_data(4))
        LCTSec = Combine_byte(rx_data(5), rx_data(6))
        ECTPri = Combine_byte(rx_data(7), rx_data(8))
        ECTSec = Combine_byte(rx_data(9), rx_data(10))

        Freq = rx_data(12)
        TimeWindow = rx_data(14)

        DateFormat = rx_data(23)
        TimeFormat = rx_data(24)

        ChangeGrp = rx_data(26)
        SettingGrp = rx_data(28)

        LCDOnTime = rx_data(30)
        LCDBrightness = rx_data(32)
        RstScroll = rx_data(34)

        ' A year byte below 200 is an offset from 2000, so 25 gives 2025. Any larger byte marks
        ' the clock as unset.
        If (rx_data(16) < 200) Then
            read_year = CInt(rx_data(16)) + 2000
        Else
            read_year = 0
        End If

        read_month = rx_data(17)
        read_day = rx_data(18)
        read_hour = rx_data(19)
        read_minute = rx_data(20)
        ' The two bytes hold milliseconds. Subtracting 499.5 before CInt rounds makes the result
        ' drop the fraction instead of rounding it. For example, 12999 gives 12.4995 and so 12,
        ' while 13000 gives 12.5005 and so 13.
        read_sec = CInt((Combine_byte(rx_data(21), rx_data(22)) - 499.5) / 1000)

        ' This call must come after DateFormat and TimeFormat are assigned above, because
        ' Show_date_time formats with them.
        Show_date_time()
    End Sub
    ''' <summary>
    ''' Writes the clock fields into ctrReadDate and ctrReadTime, or clears both boxes when
    ''' read_year is 0.
    ''' </summary>
    Private Sub Show_date_time()
        Dim read_time_string, read_date_string, Meridian As String
        Dim i As Integer
        read_date_string = ""
        read_time_string = ""
        Meridian = ""

        If (read_year <> 0) Then
            ' DateFormat 1 gives month/day/year, and 0 or any other value gives day/month/year.
            ' The "0#" format pads to two digits, so day 5, month 3, year 2024 in format 1 shows
            ' "03/05/2024".
            If (DateFormat = 0) Then
                read_date_string = Format(read_day, "0#") & "/" & Format(read_month, "0#") & "/" & Format(read_year, "0#")
            ElseIf (DateFormat = 1) Then
                read_date_string = Format(read_month, "0#") & "/" & Format(read_day, "0#") & "/" & Format(read_year, "0#")
            Else
                read_date_string = Format(read_day, "0#") & "/" & Format(read_month, "0#") & "/" & Format(read_year, "0#")
            End If

            ' TimeFormat 0 selects a 12-hour clock: hour 0 becomes 12 AM, 12 stays 12 PM, and 23
            ' becomes 11 PM. Any other TimeFormat keeps the 24-hour value with no suffix.
            i = read_hour
            If (TimeFormat = 0) Then
                If (i >= 12) Then
                    If (i > 12) Then
                        i = i - 12
                    End If
                    Meridian = " PM"
                Else
                    If (i = 0) Then
                        i = 12
                    End If
                    Meridian = " AM"
                End If
            End If
            read_time_string = Format(i, "0#") & ":" & Format(read_minute, "0#") & ":" & Format(read_sec, "0#") & Meridian
        End If

        ctrReadDate.Text = read_date_string
        ctrReadTime.Text = read_time_string
    End Sub

    ''' <summary>
    ''' Reads the demand settings.
    ''' </summary>
    Private Sub Comm_to_Set_Configuration2()
        DmdYesNo = rx_data(4)
        IdmdThreshold = Combine_byte(rx_data(5), rx_data(6))
        ' The delay spans three bytes, with rx_data(3) as the top part above the pair at 7-8. For
        ' example, rx_data(3)=1 and a pair value of 100 give 65636. CULng keeps the product from
        ' overflowing a narrower type.
        tIdmdDly = (CULng(rx_data(3)) * 65536) + CULng(Combine_byte(rx_data(7), rx_data(8)))
    End Sub
    ''' <summary>
    ''' Reads three consecutive two-byte values from offsets 3-8.
    ''' </summary>
    Private Sub Comm_to_Set_Configuration3()
        CLPULevel = Combine_byte(rx_data(3), rx_data(4))
        CLPUDelay = Combine_byte(rx_data(5), rx_data(6))
        CLPUElement = Combine_byte(rx_data(7), rx_data(8))
    End Sub
    ''' <summary>
    ''' Reads three consecutive two-byte values from offsets 3-8, the same layout as
    ''' Comm_to_Set_Configuration3.
    ''' </summary>
    Private Sub Comm_to_Set_Configuration4()
        DistRecno = Combine_byte(rx_data(3), rx_data(4))
        DistPreTime = Combine_byte(rx_data(5), rx_data(6))
        DistRecTrigger = Combine_byte(rx_data(7), rx_data(8))
    End Sub
    ''' <summary>
    ''' Reads four consecutive two-byte values from offsets 3-10.
    ''' </summary>
    Private Sub comm_to_Inrush()
        InrYesNo = Combine_byte(rx_data(3), rx_data(4))
        InrH2Ratio = Combine_byte(rx_data(5), rx_data(6))
        InrtReset = Combine_byte(rx_data(7), rx_data(8))
        InrBlk = Combine_byte(rx_data(9), rx_data(10))
    End Sub
    ''' <summary>
    ''' Reads four groups, each a one-byte flag followed by a two-byte value (flags at 4, 8, 12 and
    ''' 16), then a single byte at 20.
    ''' </summary>
    Private Sub Comm_to_Set_Configuration5()
        CBOpenYesNo = rx_data(4)
        CBOpenTime = Combine_byte(rx_data(5), rx_data(6))
        CbCloseYesNo = rx_data(8)
        CBCloseTime = Combine_byte(rx_data(9), rx_data(10))
        CBOperationsYesNo = rx_data(12)
        CBOperations = Combine_byte(rx_data(13), rx_data(14))
        CBEAmpsYesNo = rx_data(16)
        CBEAmps = Combine_byte(rx_data(17), rx_data(18))
        CB_n = rx_data(20)
    End Sub
    ''' <summary>
    ''' Reads two combined values per LED for LEDs 1-4, in consecutive pairs from offset 3 to 18.
    ''' </summary>
    Private Sub Comm_to_LED()
        LED1Conf1 = Combine_byte(rx_data(3), rx_data(4))
        LED1Conf2 = Combine_byte(rx_data(5), rx_data(6))
        LED2Conf1 = Combine_byte(rx_data(7), rx_data(8))
        LED2Conf2 = Combine_byte(rx_data(9), rx_data(10))

        LED3Conf1 = Combine_byte(rx_data(11), rx_data(12))
        LED3Conf2 = Combine_byte(rx_data(13), rx_data(14))
        LED4Conf1 = Combine_byte(rx_data(15), rx_data(16))
        LED4Conf2 = Combine_byte(rx_data(17), rx_data(18))
    End Sub
    ''' <summary>
    ''' Uses the same frame layout as Comm_to_LED, applied to LEDs 5-8.
    ''' </summary>
    Private Sub Comm_to_LED58()
        LED5Conf1 = Combine_byte(rx_data(3), rx_data(4))
        LED5Conf2 = Combine_byte(rx_data(5), rx_data(6))
        LED6Conf1 = Combine_byte(rx_data(7), rx_data(8))
        LED6Conf2 = Combine_byte(rx_data(9), rx_data(10))

        LED7Conf1 = Combine_byte(rx_data(11), rx_data(12))
        LED7Conf2 = Combine_byte(rx_data(13), rx_data(14))
        LED8Conf1 = Combine_byte(rx_data(15), rx_data(16))
        LED8Conf2 = Combine_byte(rx_data(17), rx_data(18))
    End Sub

    ''' <summary>
    ''' Reads group 1 protection settings, so rx_data must reach index 200. The phase, earth and
    ''' negative-sequence blocks repeat at a 64-byte stride: low stages start at 36, 100 and 164,
    ''' high stages at 68, 132 and 196, and extra-high stages at 88 and 152.
    ''' </summary>
    Private Sub Comm_to_Set_ProtectionG1()
        ThmlYesNo_G1 = rx_data(4)
        ThmlThreshold_G1 = Combine_byte(rx_data(5), rx_data(6))
        Thml_T_G1 = rx_data(8)
        Thml_k_G1 = rx_data(10)
        Thml_Trip_G1 = rx_data(12)
        Thml_Alrm_G1 = rx_data(14)

        ' Each low-stage block has this shape: flag at base, threshold at base+1..2, delay type at
        ' base+4, delay at base+5..6, curve at base+8 and TMS at base+10. Here the base is 36.
        ILowYesNo_G1 = rx_data(36)
        ILowThreshold_G1 = Combine_byte(rx_data(37), rx_data(38))
        ILowDlyType_G1 = rx_data(40)
        ILowIDMTCurve_G1 = rx_data(44)
        ILowTms_G1 = rx_data(46)
        ILowDly_G1 = Combine_byte(rx_data(41), rx_data(42))

        IHighYesNo_G1 = rx_data(68)
        IHighThreshold_G1 = Combine_byte(rx_data(69), rx_data(70))
        IHighDly_G1 = Combine_byte(rx_data(71), rx_data(72))

        ' Each extra-high block has a flag at base, a sample byte at base+2, the threshold at
        ' base+3..4 and the delay at base+5..6.
        IxHighYesNo_G1 = rx_data(88)
        IxHighSample_G1 = rx_data(90)
        IxHighThreshold_G1 = Combine_byte(rx_data(91), rx_data(92))
        IxHighDly_G1 = Combine_byte(rx_data(93), rx_data(94))

        EFLowYesNo_G1 = rx_data(100)
        EFLowThreshold_G1 = Combine_byte(rx_data(101), rx_data(102))
        EFLowDlyType_G1 = rx_data(104)
        EFLowIDMTCurve_G1 = rx_data(108)
        ' Earth low TMS is read as a two-byte pair, while the phase and negative-sequence TMS
        ' values are single bytes.
        EFLowTms_G1 = Combine_byte(rx_data(109), rx_data(110))
        EFLowDly_G1 = Combine_byte(rx_data(105), rx_data(106))

        EFHighYesNo_G1 = rx_data(132)
        EFHighThreshold_G1 = Combine_byte(rx_data(133), rx_data(134))
        EFHighDly_G1 = Combine_byte(rx_data(135), rx_data(136))

        EFxHighYesNo_G1 = rx_data(152)
        EFxHighSample_G1 = rx_data(154)
        EFxHighThreshold_G1 = Combine_byte(rx_data(155), rx_data(156))
        EFxHighDly_G1 = Combine_byte(rx_data(157), rx_data(158))

        I2LowYesNo_G1 = rx_data(164)
        I2LowThreshold_G1 = Combine_byte(rx_data(165), rx_data(166))
        I2LowDlyType_G1 = rx_data(168)
        I2LowIDMTCurve_G1 = rx_data(172)
        I2LowTms_G1 = rx_data(174)
        I2LowDly_G1 = Combine_byte(rx_data(169), rx_data(170))

        I2HighYesNo_G1 = rx_data(196)
        I2HighThreshold_G1 = Combine_byte(rx_data(197), rx_data(198))
        I2HighDly_G1 = Combine_byte(rx_data(199), rx_data(200))
    End Sub

End Class
