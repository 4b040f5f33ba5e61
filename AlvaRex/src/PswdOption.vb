' Edits two shared flags, user password enabled and remote trip allowed, through check boxes and
' saves each change to the current user's registry as the values Policy and Format; the set
' buttons open the password change forms as modal dialogs.
Imports Microsoft.Win32
Public Class PswdOption

    Private Sub ctrBtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrBtnOK.Click
        Me.Close()
    End Sub

    Private Sub BtnSetMaster_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSetMaster.Click
        ' Disposing the default instance first makes the next reference build a new form, so the
        ' dialog opens without values left from an earlier use.
        FrmPswdChange.Dispose()
        FrmPswdChange.ShowDialog()
    End Sub

    Private Sub BtnSetUser_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnSetUser.Click
        FrmPswdChangeUser.Dispose()
        FrmPswdChangeUser.ShowDialog()
    End Sub

    Private Sub PswdOption_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Assigning Checked raises the CheckedChanged handler only when the value differs, and
        ' that handler then writes the same value back to the registry.
        CtrEnableUser.Checked = User_Pswd_option
        ctrAllowTrip.Checked = allow_remote_trip

        ' Repeated here because the handler does not run when the loaded value matches the box's
        ' current state.
        If CtrEnableUser.Checked = True Then
            BtnSetUser.Enabled = True
            ctrAllowTrip.Enabled = True
        Else
            BtnSetUser.Enabled = False
            ctrAllowTrip.Enabled = False
        End If

        ToolTip1.SetToolTip(CtrEnableUser, "User Password allows viewing of relay settings only")
        ToolTip1.SetToolTip(ctrAllowTrip, "Allow / not allow user to remote trip relay")


    End Sub

    Private Sub CtrEnableUser_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CtrEnableUser.CheckedChanged
        If CtrEnableUser.Checked = True Then
            BtnSetUser.Enabled = True
            ctrAllowTrip.Enabled = True
        Else
            BtnSetUser.Enabled = False
            ctrAllowTrip.Enabled = False
        End If

        User_Pswd_option = CtrEnableUser.Checked

        WriteToRegistry(Microsoft.Win32.RegistryHive.CurrentUser, "SOFTWARE\Microsoft\.NETFramework\Security", "Policy", User_Pswd_option)
    End Sub

    Private Sub ctrAllowTrip_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrAllowTrip.CheckedChanged
        ' Whether the box is usable follows the user password alone (see CtrEnableUser_CheckedChanged).
        allow_remote_trip = ctrAllowTrip.Checked
        WriteToRegistry(Microsoft.Win32.RegistryHive.CurrentUser, "SOFTWARE\Microsoft\.NETFramework\Security", "Format", allow_remote_trip)
    End Sub
End Class
