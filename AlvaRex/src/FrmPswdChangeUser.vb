Public Class FrmPswdChangeUser

    Dim Current_User_Pswd As String


    Private Sub ctrBtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrBtnCancel.Click
        Me.Close()
    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        Enabled_disabled_OK()
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Enabled_disabled_OK()
    End Sub

    Private Sub Enabled_disabled_OK()
        If TextBox2.TextLength <> 0 Or TextBox3.TextLength <> 0 Then
            ctrBtnOK.Enabled = True
        Else
            ctrBtnOK.Enabled = False
        End If
    End Sub

    Private Sub ctrBtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrBtnOK.Click
        If TextBox2.Text = TextBox3.Text Then
            If TextBox2.TextLength < 129 Then
                Current_User_Pswd = TextBox2.Text
                Call write_user_password()
                If Current_User_Pswd = "" Then
                    MsgBox("Password cleared", MsgBoxStyle.Information)
                Else
                    MsgBox("New password saved", MsgBoxStyle.Information)
                End If
                Me.Close()
            Else
                MsgBox("New password should have maximum of 128 characters", MsgBoxStyle.Exclamation)
                TextBox2.Clear()
                TextBox3.Clear()
            End If
        Else
            MsgBox("New password doesn't match, please re-enter", MsgBoxStyle.Exclamation)
            TextBox2.Clear()
            TextBox3.Clear()
            TextBox2.Focus()
        End If
    End Sub

    Private Sub write_user_password()
        Dim i As Integer
        Dim pswd_buffer() As Byte

        ReDim pswd_buffer(Current_User_Pswd.Length - 1)

        For i = 0 To Current_User_Pswd.Length - 1
            pswd_buffer(i) = Asc(Mid(Current_User_Pswd, i + 1, 1))
        Next

        WriteToRegistry(Microsoft.Win32.RegistryHive.CurrentUser, "SOFTWARE\Microsoft\.NETFramework\Security", Password_value_name, pswd_buffer)

    End Sub

    ''' <summary>
    ''' The registry value that holds this window's password.
    ''' </summary>
    Protected Overridable ReadOnly Property Password_value_name() As String
        Get
            Return "version"
        End Get
    End Property

    Private Sub FrmPswdChangeUser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
