' Serial-link settings dialog. On load, it fills the baud, parity and stop-bit lists, has
' Read_Comm_setting supply the stored values, and selects them. OK copies the selections into
' Global_Module and writes each one under the current user's registry key. Cancel only closes.
' Baud, parity and stop bit are kept as list positions, so the order of the items added on load
' fixes what a saved number means.
Imports Microsoft.Win32

Public Class Frm_comm_setting

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        ' This stores the index and not the rate: choosing "9600" stores 2.
        Global_Module.BaudRate = ctrBaudRate.SelectedIndex
        Global_Module.Parity = ctrParity.SelectedIndex
        Global_Module.StopBit = ctrStopBit.SelectedIndex
        Global_Module.RelayAddress = Convert.ToUInt32(ctrRelayAddress.Value)
        Global_Module.CommPort = CStr(ctrCommPort.SelectedItem)

        Dim flg As Boolean
        flg = Global_Module.WriteToRegistry(RegistryHive.CurrentUser, _
            "SOFTWARE\Dorlaria\AlvaRex\", "BaudRate", Global_Module.BaudRate)

        Global_Module.WriteToRegistry(RegistryHive.CurrentUser, _
          "SOFTWARE\Dorlaria\AlvaRex\", "Parity", Global_Module.Parity)

        Global_Module.WriteToRegistry(RegistryHive.CurrentUser, _
         "SOFTWARE\Dorlaria\AlvaRex\", "StopBit", Global_Module.StopBit)

        Global_Module.WriteToRegistry(RegistryHive.CurrentUser, _
          "SOFTWARE\Dorlaria\AlvaRex\", "RelayAddress", Global_Module.RelayAddress)

        Global_Module.WriteToRegistry(RegistryHive.CurrentUser, _
          "SOFTWARE\Dorlaria\AlvaRex\", "CommPort", Global_Module.CommPort)

        ' The warning depends only on flg. Even after a failed save the dialog closes with OK, and
        ' Global_Module keeps the new values.
        If flg = False Then
            MsgBox("Cannot save the settings!", MsgBoxStyle.Exclamation)
        End If

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub


    Private Sub Frm_comm_setting_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ctrBaudRate.Items.Clear()
        ctrParity.Items.Clear()
        ctrStopBit.Items.Clear()
        ctrCommPort.Items.Clear()

        Me.ctrBaudRate.Items.Add("2400")
        Me.ctrBaudRate.Items.Add("4800")
        Me.ctrBaudRate.Items.Add("9600")
        Me.ctrBaudRate.Items.Add("19200")
        Me.ctrBaudRate.Items.Add("38400")
        Me.ctrBaudRate.Items.Add("57600")
        Me.ctrBaudRate.Items.Add("115200")

        Me.ctrParity.Items.Add("None")
        Me.ctrParity.Items.Add("Even")
        Me.ctrParity.Items.Add("Odd")

        Me.ctrStopBit.Items.Add("1")
        Me.ctrStopBit.Items.Add("2")

        ' The lines below read RelayAddress, BaudRate, Parity, StopBit and CommPort, so this call
        ' must come first.
        Read_Comm_setting()

        Show_spin_numbers(Me)
        ctrRelayAddress.Value = RelayAddress
        ' A stored index outside the list throws here. For example, 7 is out of range, because the
        ' seven rates take indexes 0 to 6.
        Me.ctrBaudRate.SelectedIndex = BaudRate
        Me.ctrParity.SelectedIndex = Parity
        Me.ctrStopBit.SelectedIndex = StopBit
        ' The port list is read from the machine each time. If the saved port is not present,
        ' setting SelectedItem leaves no port selected.
        ctrCommPort.Items.AddRange(System.IO.Ports.SerialPort.GetPortNames())
        ctrCommPort.SelectedItem = CommPort

        'close port if it is open
        SerialPort1.Close()

    End Sub

    Private Sub ctrRelayAddress_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrRelayAddress.GotFocus
        ' This highlights up to four characters on focus, so typing replaces the current address.
        ctrRelayAddress.Select(0, 4)
    End Sub

    Private Sub ctrCommPort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrCommPort.SelectedIndexChanged
    End Sub

End Class
