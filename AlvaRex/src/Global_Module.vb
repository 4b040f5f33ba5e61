Imports System.IO.Ports
Imports Microsoft.Win32

''' <summary>
''' State shared by every window: the current value of each relay setting (X, whose factory default
''' is X_2 in Default_Module), the communication settings, the one serial port and the Modbus RTU
''' link to the relay, and the password options.
''' </summary>
Partial Module Global_Module

    ' Current relay settings
    Public Freq As Integer
    Public TimeWindow As Integer
    Public LCTPri As Integer
    Public ECTPri As Integer
    Public LCTSec As UInteger
    Public ECTSec As UInteger
    Public SynTime As Integer
    Public DateFormat As Integer
    Public TimeFormat As Integer
    Public ChangeGrp As Integer
    Public SettingGrp As Integer
    Public LCDOnTime As Integer
    Public LCDBrightness As Integer
    Public RstScroll As Integer
    Public DmdYesNo As Integer
    Public IdmdThreshold As Integer
    Public tIdmdDly As Integer
    Public CLPULevel As Integer
    Public CLPUDelay As Integer
    Public CLPUElement As Integer
    Public CBOpenYesNo As UInteger
    Public CBOpenTime As UInteger
    Public CbCloseYesNo As UInteger
    Public CBCloseTime As UInteger
    Public CBOperationsYesNo As UInteger
    Public CBOperations As UInteger
    Public CBEAmpsYesNo As UInteger
    Public CBEAmps As UInteger
    Public CB_n As UInteger
    Public DistRecno As UInteger
    Public DistPreTime As UInteger
    Public DistRecTrigger As UInteger
    Public ARYesNo_G1 As UInteger
    Public ARtD1_G1 As UInteger
    Public ARtD2_G1 As UInteger
    Public ARtD3_G1 As UInteger
    Public ARtD4_G1 As UInteger
    Public ARReclaimTime_G1 As UInteger
    Public ARInhibitTime_G1 As UInteger
    Public ARPhaseCyc_G1 As UInteger
    Public AREarthCyc_G1 As UInteger
    Public ARtILowCyc4_G1 As UInteger
    Public ARtILowCyc3_G1 As UInteger
    Public ARtILowCyc2_G1 As UInteger
    Public ARtILowCyc1_G1 As UInteger
    Public ARtIHighCyc4_G1 As UInteger
    Public ARtIHighCyc3_G1 As UInteger
    Public ARtIHighCyc2_G1 As UInteger
    Public ARtIHighCyc1_G1 As UInteger
    Public ARtIxHighCyc4_G1 As UInteger
    Public ARtIxHighCyc3_G1 As UInteger
    Public ARtIxHighCyc2_G1 As UInteger
    Public ARtIxHighCyc1_G1 As UInteger
    Public ARtEFLowCyc4_G1 As UInteger
    Public ARtEFLowCyc3_G1 As UInteger
    Public ARtEFLowCyc2_G1 As UInteger
    Public ARtEFLowCyc1_G1 As UInteger
    Public ARtEFHighCyc4_G1 As UInteger
    Public ARtEFHighCyc3_G1 As UInteger
    Public ARtEFHighCyc2_G1 As UInteger
    Public ARtEFHighCyc1_G1 As UInteger
    Public ARtEFxHighCyc4_G1 As UInteger
    Public ARtEFxHighCyc3_G1 As UInteger
    Public ARtEFxHighCyc2_G1 As UInteger
    Public ARtEFxHighCyc1_G1 As UInteger
    Public ARtAux1Cyc4_G1 As UInteger
    Public ARtAux1Cyc3_G1 As UInteger
    Public ARtAux1Cyc2_G1 As UInteger
    Public ARtAux1Cyc1_G1 As UInteger
    Public ARtAux2Cyc4_G1 As UInteger
    Public ARtAux2Cyc3_G1 As UInteger
    Public ARtAux2Cyc2_G1 As UInteger
    Public ARtAux2Cyc1_G1 As UInteger
    Public ARYesNo_G2 As UInteger
    Public ARtD1_G2 As UInteger
    Public ARtD2_G2 As UInteger
    Public ARtD3_G2 As UInteger
    Public ARtD4_G2 As UInteger
    Public ARReclaimTime_G2 As UInteger
    Public ARInhibitTime_G2 As UInteger
    Public ARPhaseCyc_G2 As UInteger
    Public AREarthCyc_G2 As UInteger
    Public ARtILowCyc4_G2 As UInteger
    Public ARtILowCyc3_G2 As UInteger
    Public ARtILowCyc2_G2 As UInteger
    Public ARtILowCyc1_G2 As UInteger
    Public ARtIHighCyc4_G2 As UInteger
    Public ARtIHighCyc3_G2 As UInteger
    Public ARtIHighCyc2_G2 As UInteger
    Public ARtIHighCyc1_G2 As UInteger
    Public ARtIxHighCyc4_G2 As UInteger
    Public ARtIxHighCyc3_G2 As UInteger
    Public ARtIxHighCyc2_G2 As UInteger
    Public ARtIxHighCyc1_G2 As UInteger
    Public ARtEFLowCyc4_G2 As UInteger
    Public ARtEFLowCyc3_G2 As UInteger
    Public ARtEFLowCyc2_G2 As UInteger
    Public ARtEFLowCyc1_G2 As UInteger
    Public ARtEFHighCyc4_G2 As UInteger
    Public ARtEFHighCyc3_G2 As UInteger
    Public ARtEFHighCyc2_G2 As UInteger
    Public ARtEFHighCyc1_G2 As UInteger
    Public ARtEFxHighCyc4_G2 As UInteger
    Public ARtEFxHighCyc3_G2 As UInteger
    Public ARtEFxHighCyc2_G2 As UInteger
    Public ARtEFxHighCyc1_G2 As UInteger
    Public ARtAux1Cyc4_G2 As UInteger
    Public ARtAux1Cyc3_G2 As UInteger
    Public ARtAux1Cyc2_G2 As UInteger
    Public ARtAux1Cyc1_G2 As UInteger
    Public ARtAux2Cyc4_G2 As UInteger
    Public ARtAux2Cyc3_G2 As UInteger
    Public ARtAux2Cyc2_G2 As UInteger
    Public ARtAux2Cyc1_G2 As UInteger
    Public LED1Conf1 As UInteger
    Public LED1Conf2 As UInteger
    Public LED2Conf1 As UInteger
    Public LED2Conf2 As UInteger
    Public LED3Conf1 As UInteger
    Public LED3Conf2 As UInteger
    Public LED4Conf1 As UInteger
    Public LED4Conf2 As UInteger
    Public LED5Conf1 As UInteger
    Public LED5Conf2 As UInteger
    Public LED6Conf1 As UInteger
    Public LED6Conf2 As UInteger
    Public LED7Conf1 As UInteger
    Public LED7Conf2 As UInteger
    Public LED8Conf1 As UInteger
    Public LED8Conf2 As UInteger
    Public ILowYesNo_G1 As Integer
    Public ILowThreshold_G1 As Integer
    Public ILowDlyType_G1 As Integer
    Public ILowIDMTCurve_G1 As Integer
    Public ILowTms_G1 As Integer
    Public ILowDly_G1 As Integer
    Public IHighYesNo_G1 As Integer
    Public IHighThreshold_G1 As Integer
    Public IHighDly_G1 As Integer
    Public IxHighYesNo_G1 As Integer
    Public IxHighSample_G1 As Integer
    Public IxHighThreshold_G1 As Integer
    Public IxHighDly_G1 As Integer
    Public EFLowYesNo_G1 As Integer
    Public EFLowThreshold_G1 As Integer
    Public EFLowDlyType_G1 As Integer
    Public EFLowIDMTCurve_G1 As Integer
    Public EFLowTms_G1 As Integer
    Public EFLowDly_G1 As Integer
    Public EFHighYesNo_G1 As Integer
    Public EFHighThreshold_G1 As Integer
    Public EFHighDly_G1 As Integer
    Public EFxHighYesNo_G1 As UInteger
    Public EFxHighSample_G1 As UInteger
    Public EFxHighThreshold_G1 As UInteger
    Public EFxHighDly_G1 As UInteger
    Public I2LowYesNo_G1 As UInteger
    Public I2LowThreshold_G1 As UInteger
    Public I2LowDlyType_G1 As UInteger
    Public I2LowIDMTCurve_G1 As UInteger
    Public I2LowTms_G1 As UInteger
    Public I2LowDly_G1 As UInteger
    Public I2HighYesNo_G1 As UInteger
    Public I2HighThreshold_G1 As UInteger
    Public I2HighDly_G1 As UInteger
    Public ThmlYesNo_G1 As Integer
    Public ThmlThreshold_G1 As Integer
    Public Thml_T_G1 As Integer
    Public Thml_k_G1 As Integer
    Public Thml_Trip_G1 As Integer
    Public Thml_Alrm_G1 As Integer
    Public ILowYesNo_G2 As Integer
    Public ILowThreshold_G2 As Integer
    Public ILowDlyType_G2 As Integer
    Public ILowIDMTCurve_G2 As Integer
    Public ILowTms_G2 As Integer
    Public ILowDly_G2 As Integer
    Public IHighYesNo_G2 As Integer
    Public IHighThreshold_G2 As Integer
    Public IHighDly_G2 As Integer
    Public IxHighYesNo_G2 As Integer
    Public IxHighSample_G2 As Integer
    Public IxHighThreshold_G2 As Integer
    Public IxHighDly_G2 As Integer
    Public EFLowYesNo_G2 As Integer
    Public EFLowThreshold_G2 As Integer
    Public EFLowDlyType_G2 As Integer
    Public EFLowIDMTCurve_G2 As Integer
    Public EFLowTms_G2 As Integer
    Public EFLowDly_G2 As Integer
    Public EFHighYesNo_G2 As Integer
    Public EFHighThreshold_G2 As Integer
    Public EFHighDly_G2 As Integer
    Public EFxHighYesNo_G2 As UInteger
    Public EFxHighSample_G2 As UInteger
    Public EFxHighThreshold_G2 As UInteger
    Public EFxHighDly_G2 As UInteger
    Public I2LowYesNo_G2 As UInteger
    Public I2LowThreshold_G2 As UInteger
    Public I2LowDlyType_G2 As UInteger
    Public I2LowIDMTCurve_G2 As UInteger
    Public I2LowTms_G2 As UInteger
    Public I2LowDly_G2 As UInteger
    Public I2HighYesNo_G2 As UInteger
    Public I2HighThreshold_G2 As UInteger
    Public I2HighDly_G2 As UInteger
    Public ThmlYesNo_G2 As Integer
    Public ThmlThreshold_G2 As Integer
    Public Thml_T_G2 As Integer
    Public Thml_k_G2 As Integer
    Public Thml_Trip_G2 As Integer
    Public Thml_Alrm_G2 As Integer
    Public Ip1Func As Integer
    Public Ip1AuxTimer As Integer
    Public Ip1Rst As UInteger
    Public Ip1TCSDly As Integer
    Public Ip1Blk As UInteger
    Public Ip2Func As Integer
    Public Ip2AuxTimer As Integer
    Public Ip2TCSDly As Integer
    Public Ip2Rst As UInteger
    Public Ip2Blk As UInteger
    Public Ip3Func As UInteger
    Public Ip3AuxTimer As UInteger
    Public Ip3TCSDly As UInteger
    Public Ip3Rst As UInteger
    Public Ip3Blk As UInteger
    Public Ip4Func As UInteger
    Public Ip4AuxTimer As UInteger
    Public Ip4TCSDly As UInteger
    Public Ip4Rst As UInteger
    Public Ip4Blk As UInteger
    Public IRFYesNo As Integer
    Public Op1Rst As Integer
    Public Op1Link As UInteger
    Public Op2Func As Integer
    Public Op2Rst As Integer
    Public Op2Link As UInteger
    Public Op2Link2 As UInteger
    Public Op2CBFP_Dly As Integer
    Public Op2CBFP_InclAux As Integer
    Public Op3Func As Integer
    Public Op3Rst As Integer
    Public Op3Link As UInteger
    Public Op3Link2 As UInteger
    Public Op3CBFP_Dly As Integer
    Public Op3CBFP_InclAux As Integer
    Public Op4Func As Integer
    Public Op4Rst As Integer
    Public Op4Link As UInteger
    Public Op4Link2 As UInteger
    Public Op4CBFP_Dly As Integer
    Public Op4CBFP_InclAux As Integer
    Public Op5Func As UInteger
    Public Op5Rst As UInteger
    Public Op5Link As UInteger
    Public Op5Link2 As UInteger
    Public Op5CBFP_Dly As UInteger
    Public Op5CBFP_InclAux As UInteger
    Public InrYesNo As UInteger
    Public InrH2Ratio As UInteger
    Public InrtReset As UInteger
    Public InrBlk As UInteger

    ' Communication settings: list positions in the order Frm_comm_setting lists them
    Public BaudRate As Integer = 2
    Public Parity As Integer
    Public StopBit As Integer
    Public RelayAddress As UInteger = 1
    Public CommPort As String = ""
    Public BRATE() As String = {"2400", "4800", "9600", "19200", "38400", "57600", "115200"}
    Public PRITY_SHOW() As String = {"None", "Even", "Odd"}
    Public SBIT() As String = {"1", "2"}
    Const COMM_KEY As String = "SOFTWARE\Dorlaria\AlvaRex\"

    ' The link
    Public SerialPort1 As New SerialPort
    Public rx_data(255) As Byte
    Public FailCount As Integer

    ' The connected relay
    Public Device_code As String = ""
    Public Version_code As String = ""
    Public BIGPANEL As Integer
    Public Inrush_Blk As Integer

    ' Longest pre-trigger time (hundredths of a second) for each choice of ctrDistRecNo
    Public DistPreTimeMax() As Integer = {250, 250, 350, 450, 650, 850}
    Public DistRecWarning As Integer

    ' Passwords: 0 full access, 1 user (view only)
    Const PSWD_KEY As String = "SOFTWARE\Microsoft\.NETFramework\Security"
    Public access_level As Integer
    Public keyed_in_password As String = ""
    Public User_Pswd_option As Boolean
    Public allow_remote_trip As Boolean

    Public SerialWriterForm As FrmSerialWriter

    ''' <summary>
    ''' Reads the communication settings that Frm_comm_setting saves; a value never saved keeps its
    ''' default (9600 bps, no parity, one stop bit, address 1, the first serial port).
    ''' </summary>
    Public Sub Read_Comm_setting()
        Dim key As RegistryKey = Registry.CurrentUser.OpenSubKey(COMM_KEY)
        If key Is Nothing Then
            If CommPort = "" And SerialPort.GetPortNames().Length > 0 Then CommPort = SerialPort.GetPortNames()(0)
            Exit Sub
        End If
        BaudRate = key.GetValue("BaudRate", BaudRate)
        Parity = key.GetValue("Parity", Parity)
        StopBit = key.GetValue("StopBit", StopBit)
        RelayAddress = key.GetValue("RelayAddress", RelayAddress)
        CommPort = key.GetValue("CommPort", CommPort)
        key.Close()
    End Sub

    ''' <summary>
    ''' The link settings as the status bars show them. An empty CommPort shows N/A. In VB a
    ''' Nothing string compares equal to "", so Nothing also shows N/A.
    ''' </summary>
    Public Function Comm_setting_text() As String
        Dim CommText As String
        CommText = "Address: " & RelayAddress 'Address
        CommText &= "  Baud Rate: " & BRATE(BaudRate) & "bps" 'Baud Rate
        CommText &= "  Parity: " & PRITY_SHOW(Parity)          'Parity
        CommText &= "  Stop bit: " & SBIT(StopBit)             'Stop Bit

        If (CommPort <> "") Then
            CommText &= "  Port: " & CommPort
        Else
            CommText &= "  Port: N/A"
        End If
        Return CommText
    End Function

    Public Function WriteToRegistry(ByVal Hive As RegistryHive, ByVal KeyName As String, ByVal ValueName As String, ByVal Value As Object) As Boolean
        Try
            Using key As RegistryKey = RegistryKey.OpenBaseKey(Hive, RegistryView.Default).CreateSubKey(KeyName)
                key.SetValue(ValueName, Value)
            End Using
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    Public Function ReadFromRegistry(ByVal KeyName As String, ByVal ValueName As String, ByVal DefaultValue As Object) As Object
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(KeyName)
            If key Is Nothing Then Return DefaultValue
            Return key.GetValue(ValueName, DefaultValue)
        End Using
    End Function

    ''' <summary>
    ''' Reads the password options that PswdOption and the password windows store.
    ''' </summary>
    Public Sub Read_Password_setting()
        User_Pswd_option = CBool(ReadFromRegistry(PSWD_KEY, "Policy", False))
        allow_remote_trip = CBool(ReadFromRegistry(PSWD_KEY, "Format", False))
    End Sub

    ''' <summary>
    ''' The access a keyed-in password gives: 0 for the master password, 1 for the user password,
    ''' -1 for anything else.
    ''' </summary>
    Public Function Check_password(ByVal password As String) As Integer
        If password = Stored_password("Revision") Then Return 0
        If password = Stored_password("version") Then Return 1
        Return -1
    End Function

    Private Function Stored_password(ByVal ValueName As String) As String
        Dim pswd() As Byte = ReadFromRegistry(PSWD_KEY, ValueName, New Byte() {})
        Dim s As String = ""
        For Each b As Byte In pswd
            s &= Chr(b)
        Next
        Return s
    End Function

    ''' <summary>
    ''' Opens SerialPort1 with the communication settings (8 data bits); False when it cannot.
    ''' </summary>
    Public Function OpenSerialPort() As Boolean
        Try
            If SerialPort1.IsOpen Then Return True
            SerialPort1.PortName = CommPort
            SerialPort1.BaudRate = CInt(BRATE(BaudRate))
            SerialPort1.Parity = {IO.Ports.Parity.None, IO.Ports.Parity.Even, IO.Ports.Parity.Odd}(Parity)
            SerialPort1.StopBits = {StopBits.One, StopBits.Two}(StopBit)
            SerialPort1.DataBits = 8
            SerialPort1.Open()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Modbus CRC-16 of the first count bytes (polynomial 0xA001, initial 0xFFFF).
    ''' </summary>
    Public Function Modbus_CRC(ByVal data() As Byte, ByVal count As Integer) As UInteger
        Dim crc As UInteger = &HFFFF
        For i As Integer = 0 To count - 1
            crc = crc Xor data(i)
            For bit As Integer = 0 To 7
                If (crc And 1) <> 0 Then crc = (crc >> 1) Xor &HA001UI Else crc >>= 1
            Next
        Next
        Return crc
    End Function

    ''' <summary>
    ''' Puts the CRC into the frame's last two bytes, low byte first, and sends the frame.
    ''' </summary>
    Private Function Send_frame(ByVal tx_data() As Byte) As Boolean
        Dim n As Integer = tx_data.Length
        Dim crc As UInteger = Modbus_CRC(tx_data, n - 2)
        tx_data(n - 2) = crc And &HFF
        tx_data(n - 1) = crc >> 8
        Try
            SerialPort1.DiscardInBuffer()
            SerialPort1.Write(tx_data, 0, n)
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Sends one request and reads the reply into rx_data. 1 for a whole reply from RelayAddress
    ''' with the request's function and a good CRC, else 0 (and FailCount counts it).
    ''' </summary>
    Public Function SendSerialData(ByVal tx_data() As Byte) As Integer
        Dim expected As Integer = 8
        If tx_data(1) = 3 Then expected = 5 + 2 * (tx_data(4) * 256 + tx_data(5))
        Dim received As Integer = 0
        Array.Clear(rx_data, 0, rx_data.Length)
        If Send_frame(tx_data) Then
            Dim watch As Stopwatch = Stopwatch.StartNew()
            Try
                Do While received < expected And watch.ElapsedMilliseconds < 1000
                    If SerialPort1.BytesToRead > 0 Then
                        received += SerialPort1.Read(rx_data, received, Math.Min(SerialPort1.BytesToRead, rx_data.Length - received))
                    Else
                        Threading.Thread.Sleep(5)
                    End If
                Loop
            Catch ex As Exception
            End Try
        End If
        If received = expected AndAlso rx_data(0) = RelayAddress AndAlso rx_data(1) = tx_data(1) _
            AndAlso Modbus_CRC(rx_data, expected - 2) = Combine_byte(rx_data(expected - 1), rx_data(expected - 2)) Then
            Return 1
        End If
        FailCount += 1
        Return 0
    End Function

    ''' <summary>
    ''' Sends a broadcast (address 0), which no relay answers: 1 once sent, else 0.
    ''' </summary>
    Public Function SendSerialData2(ByVal tx_data() As Byte) As Integer
        If Send_frame(tx_data) Then
            ' Give the relays the frame's length on the line before anything else is sent
            Threading.Thread.Sleep(50)
            Return 1
        End If
        FailCount += 1
        Return 0
    End Function

    Public Function Combine_byte(ByVal high As Byte, ByVal low As Byte) As UInteger
        Return (CUInt(high) << 8) Or low
    End Function

    Public Function Combine_4byte(ByVal b1 As Byte, ByVal b2 As Byte, ByVal b3 As Byte, ByVal b4 As Byte) As UInteger
        Return (CUInt(b1) << 24) Or (CUInt(b2) << 16) Or (CUInt(b3) << 8) Or b4
    End Function

    Public Sub Split_Int(ByVal value As UInteger, ByRef high As Byte, ByRef low As Byte)
        high = (value >> 8) And &HFF
        low = value And &HFF
    End Sub

    ''' <summary>
    ''' Reads the relay's device code and firmware version (registers 0x0000-0x0003) into Device_code
    ''' and Version_code: 1 for one of this program's relays, 2 for another device, 0 when no valid
    ''' reply comes.
    ''' </summary>
    Public Function check_model_1() As Integer
        Dim cmd() As Byte = {CByte(RelayAddress), 3, 0, 0, 0, 4, 0, 0}
        If SendSerialData(cmd) <> 1 Then Return 0
        Device_code = Hex(Combine_4byte(rx_data(3), rx_data(4), rx_data(5), rx_data(6))).PadLeft(8, "0"c)
        Version_code = Hex(Combine_4byte(rx_data(7), rx_data(8), rx_data(9), rx_data(10))).PadLeft(8, "0"c)
        Select Case Device_code
            Case "00020100", "00020110", "00020300", "00020302", "00020310", "00020312"
                Return 1
        End Select
        Return 2
    End Function

    ''' <summary>
    ''' The 000203xx relays have the big panel: LEDs 5-8, inputs 3-4 and output 5.
    ''' </summary>
    Public Sub check_model()
        If Device_code.StartsWith("000203") Then BIGPANEL = 1 Else BIGPANEL = 0
    End Sub

    ''' <summary>
    ''' Under Mono a right-aligned NumericUpDown draws its number under its spin buttons, out of
    ''' sight: there every spin box in the control gets its number on the left.
    ''' </summary>
    Public Sub Show_spin_numbers(ByVal parent As Control)
        If Type.GetType("Mono.Runtime") Is Nothing Then Exit Sub
        For Each c As Control In parent.Controls
            If TypeOf c Is NumericUpDown Then CType(c, NumericUpDown).TextAlign = HorizontalAlignment.Left
            Show_spin_numbers(c)
        Next
    End Sub

    ''' <summary>
    ''' Unticks Auto Update on the status window and stops its timer, so the caller has the port to
    ''' itself.
    ''' </summary>
    Public Sub StopAutoUpdate()
        FrmRlyStatus1.ctrAutoUpdate.Checked = False
        FrmRlyStatus1.Timer1.Enabled = False
    End Sub

    Public Sub AboutDialog()
        MsgBox(Application.ProductName & " version " & Application.ProductVersion, MsgBoxStyle.Information, "About")
    End Sub

    ''' <summary>
    ''' Every setting: the X of each X_2 default in Default_Module.
    ''' </summary>
    Private Function Setting_fields() As List(Of Reflection.FieldInfo)
        Dim fields As New List(Of Reflection.FieldInfo)
        For Each f As Reflection.FieldInfo In GetType(Default_Module).GetFields()
            If f.Name.EndsWith("_2") Then fields.Add(GetType(Global_Module).GetField(f.Name.Substring(0, f.Name.Length - 2)))
        Next
        Return fields
    End Function

    ''' <summary>
    ''' Saves every setting as a "name=value" line to a file chosen by the user: 1 saved, 0 failed,
    ''' 2 cancelled.
    ''' </summary>
    Public Function save_file() As Integer
        Dim dialog As New SaveFileDialog With {.Filter = "Setting files (*.txt)|*.txt|All files (*.*)|*.*"}
        If dialog.ShowDialog() <> DialogResult.OK Then Return 2
        Return save_file(dialog.FileName)
    End Function

    Public Function save_file(ByVal FileName As String) As Integer
        Try
            Using writer As New IO.StreamWriter(FileName)
                For Each f As Reflection.FieldInfo In Setting_fields()
                    writer.WriteLine(f.Name & "=" & CStr(f.GetValue(Nothing)))
                Next
            End Using
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Loads the settings from a file that save_file wrote: 1 loaded, 0 for a file that cannot be
    ''' read or holds a line that is not a setting, 2 cancelled.
    ''' </summary>
    Public Function load_file() As Integer
        Dim dialog As New OpenFileDialog With {.Filter = "Setting files (*.txt)|*.txt|All files (*.*)|*.*"}
        If dialog.ShowDialog() <> DialogResult.OK Then Return 2
        Return load_file(dialog.FileName)
    End Function

    Public Function load_file(ByVal FileName As String) As Integer
        Try
            Dim values As New Dictionary(Of String, String)
            For Each line As String In IO.File.ReadAllLines(FileName)
                If line.Trim() = "" Then Continue For
                Dim parts() As String = line.Split("="c)
                values.Add(parts(0).Trim(), parts(1).Trim())
            Next
            ' Nothing changes unless the whole file is good
            Dim converted As New Dictionary(Of Reflection.FieldInfo, Object)
            For Each f As Reflection.FieldInfo In Setting_fields()
                If values.ContainsKey(f.Name) Then converted.Add(f, Convert.ChangeType(values(f.Name), f.FieldType))
            Next
            If converted.Count <> values.Count Then Return 0
            For Each pair As KeyValuePair(Of Reflection.FieldInfo, Object) In converted
                pair.Key.SetValue(Nothing, pair.Value)
            Next
            Return 1
        Catch ex As Exception
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Three step bands: 0.01 up to 1, 0.1 from 1 to 20, and 1 above 20. Spin presses leaving
    ''' exactly 1 or 20 are forced across the boundary: from 1 to 0.99 or 1.1, and from 20 to 19.9
    ''' or 21. Typed values skip the snap.
    ''' </summary>
    Public Sub VarStep(ByVal old_value As Single, ByRef new_value As Single, ByRef step_size As Single, ByRef key_pressed As Integer)

        Dim increasing As Integer

        If new_value > old_value Then
            increasing = 1
        Else
            increasing = 0
        End If

        ' Without the snap, leaving a boundary with the step set on arrival would land off the
        ' grid. For example, leaving 1.0 upward with a step of 0.01 would give 1.01. The snap
        ' targets map to themselves, so the write-back re-entry leaves them unchanged.
        If key_pressed = 0 Then
            If old_value = 1.0 Then
                If new_value < 1.0 Then
                    new_value = 0.99
                Else
                    new_value = 1.1
                End If
            ElseIf old_value = 20 Then
                If new_value < 20 Then
                    new_value = 19.9
                Else
                    new_value = 21
                End If
            End If
        Else
            key_pressed = 0
        End If

        ' At exactly 20 or exactly 1, the step depends on the direction of arrival. Arriving
        ' upward sets the larger step for the next press up, and arriving downward sets the
        ' smaller step for the next press down.
        If new_value > 20.0 Then
            step_size = 1
        ElseIf new_value = 20.0 Then
            If increasing = 1 Then
                step_size = 1
            Else
                step_size = 0.1
            End If
        ElseIf new_value > 1.0 Then
            step_size = 0.1
        ElseIf new_value = 1.0 Then
            If increasing = 1 Then
                step_size = 0.1
            Else
                step_size = 0.01
            End If
        Else
            step_size = 0.01
        End If

    End Sub

    ''' <summary>
    ''' Decimal places for the VarStep fields: 2 below 1, 1 from 1 up to 20, 0 from 20 upward.
    ''' </summary>
    Public Function DecimalPoint(ByVal value As Single) As Integer
        Dim dp As Integer

        If value < 1 Then
            dp = 2
        ElseIf value < 20 Then
            dp = 1
        ElseIf value < 1000 Then
            dp = 0
        End If

        ' Values of 1000 or more match no branch and return 0, because dp starts at 0.
        Return dp

    End Function

End Module
