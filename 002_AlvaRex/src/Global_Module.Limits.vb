Partial Module Global_Module

    Public Sub check_setting_limits()
    End Sub

End Module
