Public Class FrmStartupMK2200L

    ''' <summary>
    ''' With the user-password option on, nothing opens before a password is given: the master
    ''' password gives full access, the user password view-only access (access_level 1), anything
    ''' else closes the program.
    ''' </summary>
    Private Sub FrmStartupMK2200L_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Read_Password_setting()
        access_level = 0
        If User_Pswd_option = True Then
            PswdEnter.ShowDialog()
            access_level = Check_password(keyed_in_password)
            If access_level < 0 Then
                MsgBox("Wrong password", MsgBoxStyle.Exclamation)
                Me.Close()
                Exit Sub
            End If
        End If
        btnPswdOption.Enabled = (access_level = 0)
    End Sub

    Private Sub btnSettings_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSettings.Click
        FrmRlySettings1.Show()
        FrmRlySettings1.BringToFront()
    End Sub

    Private Sub btnStatus_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStatus.Click
        FrmRlyStatus1.Show()
        FrmRlyStatus1.BringToFront()
    End Sub

    Private Sub btnPswdOption_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPswdOption.Click
        PswdOption.ShowDialog()
    End Sub

    Private Sub btnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

End Class
