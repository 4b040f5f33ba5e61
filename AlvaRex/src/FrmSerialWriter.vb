''' <summary>
''' The small window that writes a relay's serial number (registers 0x0008-0x0009) and its prefix
''' character (register 0x000A).
''' </summary>
Public Class FrmSerialWriter
    Inherits Form

    Friend WithEvents ctrPrefix As New TextBox With {.Location = New Point(110, 15), .MaxLength = 1, .Width = 30}
    Friend WithEvents ctrSerial As New NumericUpDown With {.Location = New Point(110, 45), .Maximum = UInteger.MaxValue, .Width = 120}
    Friend WithEvents btnWrite As New Button With {.Location = New Point(110, 80), .Text = "Write"}

    Public Sub New()
        Me.Text = "Serial Number"
        ClientSize = New Size(260, 120)
        Controls.Add(New Label With {.Location = New Point(10, 18), .Text = "Prefix:", .AutoSize = True})
        Controls.Add(New Label With {.Location = New Point(10, 48), .Text = "Serial number:", .AutoSize = True})
        Controls.AddRange(New Control() {ctrPrefix, ctrSerial, btnWrite})
    End Sub

    Private Sub btnWrite_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnWrite.Click
        Dim serial As UInteger = ctrSerial.Value
        Dim prefix As Byte = 0
        If ctrPrefix.Text <> "" Then prefix = Asc(ctrPrefix.Text)
        Dim cmd() As Byte = {CByte(RelayAddress), &H10, 0, 8, 0, 3, 6, _
            serial >> 24, (serial >> 16) And &HFF, (serial >> 8) And &HFF, serial And &HFF, 0, prefix, 0, 0}
        StopAutoUpdate()
        If OpenSerialPort() AndAlso SendSerialData(cmd) = 1 Then
            MsgBox("Serial number written", MsgBoxStyle.Information)
        Else
            MsgBox("Write Error", MsgBoxStyle.Exclamation)
        End If
        SerialPort1.Close()
    End Sub

End Class
