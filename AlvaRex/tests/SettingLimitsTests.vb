Imports System.Reflection

' Every test class works on Global_Module's one set of settings and its one SerialPort1, and the
' settings window's Main_Load reads the saved port and tries it, so the classes must not run at once.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' check_setting_limits: a stray setting takes its factory default, so no Set_to_ routine of the
''' settings window throws half way.
''' </summary>
Public Class SettingLimitsTests
    Implements IDisposable

    Public Sub New()
        BIGPANEL = 0
        Device_code = ""
        prepare_default()
        Set_default()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        BIGPANEL = 0
        Device_code = ""
        CommPort = ""
        prepare_default()
        Set_default()
    End Sub

    <Fact>
    Public Sub A_stray_list_index_takes_its_default_and_a_listed_one_stays()
        LCDBrightness = 3           ' Low, Medium, High
        RstScroll = 0
        Ip1Func = &H8E              ' function 14 of 0 to 13, with the type bit
        Ip2Func = &H8D              ' function 13, with the type bit
        CB_n = 0                    ' ctr_n index -1
        ARtILowCyc1_G2 = 3
        DateFormat = 2              ' DD/MM/YYYY, MM/DD/YYYY
        check_setting_limits()
        Assert.Equal(LCDBrightness_2, LCDBrightness)
        Assert.Equal(0, RstScroll)
        Assert.Equal(Ip1Func_2, Ip1Func)
        Assert.Equal(&H8D, Ip2Func)
        Assert.Equal(CB_n_2, CB_n)
        Assert.Equal(ARtILowCyc1_G2_2, ARtILowCyc1_G2)
        Assert.Equal(DateFormat_2, DateFormat)

        Device_code = "00020310"    ' its list adds Persian YYYY/MM/DD
        DateFormat = 2
        check_setting_limits()
        Assert.Equal(2, DateFormat)
    End Sub

    <Fact>
    Public Sub A_stray_spin_value_takes_its_default_and_one_in_range_stays()
        ILowThreshold_G1 = 9        ' 0.09, below 0.1
        ILowThreshold_G2 = 2500     ' 25, the top
        Thml_k_G1 = 151             ' 1.51, above 1.5
        InrH2Ratio = 351            ' in tenths: 35.1, above 35
        LCTPri = 10000
        DistRecno = 1               ' 6 records x 3s: pre-time up to 2.5
        DistPreTime = 251
        check_setting_limits()
        Assert.Equal(ILowThreshold_G1_2, ILowThreshold_G1)
        Assert.Equal(2500, ILowThreshold_G2)
        Assert.Equal(Thml_k_G1_2, Thml_k_G1)
        Assert.Equal(InrH2Ratio_2, InrH2Ratio)
        Assert.Equal(10000, LCTPri)
        Assert.Equal(DistPreTime_2, DistPreTime)

        DistRecno = 5               ' 1 record x 9s: pre-time up to 8.5
        DistPreTime = 850
        check_setting_limits()
        Assert.Equal(850UI, DistPreTime)
    End Sub

    <Fact>
    Public Sub After_the_check_every_Set_to_routine_takes_settings_full_of_stray_values()
        CommPort = "NO-SUCH-PORT"
        Using f As New FrmRlySettings1
            f.Show()                ' Main_Load fills the lists; no relay answers
            BIGPANEL = 1
            ' The most a relay's register holds, and what only a file can hold
            For Each stray As Long In {65535, -2}
                Fill_settings(stray)
                ' Unchecked, the first routine already stops half way
                Assert.ThrowsAny(Of Exception)(Sub() Set_to(f, "Set_to_Configuration"))
                Fill_settings(stray)
                check_setting_limits()
                For Each routine As String In {"Set_to_Configuration", "Set_to_LED", "Set_to_Protection_G1", "Set_to_Protection_G1_p2",
                                               "Set_to_Protection_G2", "Set_to_Protection_G2_p2", "Set_to_Input", "Set_to_Output"}
                    Dim ex As Exception = Record.Exception(Sub() Set_to(f, routine))
                    Assert.True(ex Is Nothing, routine & " with " & stray & ": " & If(ex Is Nothing, "", ex.ToString()))
                Next
            Next
        End Using
    End Sub

    ''' <summary>
    ''' Every setting (X of each X_2) takes the stray value; an unsigned one takes its two's
    ''' complement.
    ''' </summary>
    Private Sub Fill_settings(ByVal stray As Long)
        For Each d As FieldInfo In GetType(Default_Module).GetFields()
            If Not d.Name.EndsWith("_2") Then Continue For
            Dim s As FieldInfo = GetType(Global_Module).GetField(d.Name.Substring(0, d.Name.Length - 2))
            If s.FieldType Is GetType(UInteger) Then
                s.SetValue(Nothing, CUInt(stray And &HFFFFFFFFL))
            Else
                s.SetValue(Nothing, Convert.ChangeType(stray, s.FieldType))
            End If
        Next
    End Sub

    Private Sub Set_to(ByVal f As FrmRlySettings1, ByVal routine As String)
        Try
            GetType(FrmRlySettings1).GetMethod(routine, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(f, Nothing)
        Catch ex As TargetInvocationException
            Throw ex.InnerException
        End Try
    End Sub

End Class
