Imports System.IO.Ports
Imports System.Threading.Tasks

''' <summary>
''' The Modbus link and the model check, against a test that answers on the other end of a virtual
''' serial line (socat's pty pair).
''' </summary>
Public Class GlobalModuleTests
    Implements IDisposable

    ' The relay stand-in is stopped: the test itself answers on the relay's end of the line
    Private ReadOnly line As New RelayLine()
    Private ReadOnly peer As SerialPort

    Public Sub New()
        line.StopRelay()
        peer = New SerialPort(line.RelayPortName)
        peer.Open()
        CommPort = line.PortName
        RelayAddress = 1
        Assert.True(OpenSerialPort())
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        SerialPort1.Close()
        peer.Close()
        line.Dispose()
    End Sub

    ''' <summary>
    ''' Answers the next eight-byte request with the reply's bytes and their CRC (spoilt on request).
    ''' </summary>
    Private Function Answer(ByVal reply() As Byte, Optional ByVal spoil_crc As Boolean = False) As Task
        Return Task.Run(Sub()
                            Dim request(7) As Byte, got As Integer = 0
                            Do While got < 8
                                got += peer.Read(request, got, 8 - got)
                            Loop
                            Dim frame(reply.Length + 1) As Byte
                            reply.CopyTo(frame, 0)
                            Dim crc As UInteger = Modbus_CRC(frame, reply.Length)
                            frame(reply.Length) = crc And &HFF
                            frame(reply.Length + 1) = (crc >> 8) Xor If(spoil_crc, 1, 0)
                            peer.Write(frame, 0, frame.Length)
                        End Sub)
    End Function

    Private Function Read_one_register() As Integer
        Return SendSerialData(New Byte() {CByte(RelayAddress), 3, 2, 0, 0, 1, 0, 0})
    End Function

    <Fact>
    Public Sub SendSerialData_takes_only_a_whole_reply_from_the_relay_with_a_good_CRC()
        FailCount = 0
        Dim t As Task = Answer(New Byte() {1, 3, 2, &H12, &H34})
        Assert.Equal(1, Read_one_register())
        t.Wait()
        Assert.Equal(&H1234UI, Combine_byte(rx_data(3), rx_data(4)))

        t = Answer(New Byte() {1, 3, 2, &H12, &H34}, spoil_crc:=True)
        Assert.Equal(0, Read_one_register())
        t.Wait()
        t = Answer(New Byte() {2, 3, 2, &H12, &H34})
        Assert.Equal(0, Read_one_register())
        t.Wait()
        Assert.Equal(2, FailCount)
    End Sub

    <Fact>
    Public Sub check_model_1_tells_this_programs_relays_from_other_devices_and_silence()
        Dim t As Task = Answer(New Byte() {1, 3, 8, 0, 2, 3, 0, 0, 1, &H10, 0})
        Assert.Equal(1, check_model_1())
        t.Wait()
        check_model()
        Assert.Equal("00020300", Device_code)
        Assert.Equal("00011000", Version_code)
        Assert.Equal(1, BIGPANEL)

        t = Answer(New Byte() {1, 3, 8, 0, 9, 9, 0, 0, 1, 0, 0})
        Assert.Equal(2, check_model_1())
        t.Wait()
        Assert.Equal(0, check_model_1())
    End Sub

End Class
