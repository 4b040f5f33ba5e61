Imports Microsoft.Win32

''' <summary>
''' The password gate of the start window, with the passwords stored as the password windows store
''' them.
''' </summary>
Public Class PasswordGateTests

    Const KEY As String = "SOFTWARE\Microsoft\.NETFramework\Security"

    ''' <summary>
    ''' Starts the main form as the program does, typing the password into PswdEnter when it asks
    ''' and answering any message box. True when the form stayed open.
    ''' </summary>
    Private Function Start(ByVal password As String) As Boolean
        Dim asked As Boolean = False
        Dim answer As New Timer With {.Interval = 100}
        AddHandler answer.Tick, Sub()
                                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                                        If TypeOf f Is PswdEnter Then
                                            asked = True
                                            CType(f, PswdEnter).TextBox1.Text = password
                                            CType(f, PswdEnter).ctrBtnOK.PerformClick()
                                        ElseIf f.GetType().Name.Contains("MessageBox") Then
                                            f.Close()
                                        End If
                                    Next
                                End Sub
        answer.Start()
        Dim main As New FrmStartupMK2200L
        main.Show()
        Application.DoEvents()
        answer.Stop()
        Dim open As Boolean = Not main.IsDisposed AndAlso main.Visible
        If open Then main.Close()
        Assert.Equal(User_Pswd_option, asked)
        Return open
    End Function

    <Fact>
    Public Sub The_master_password_gives_full_access_the_user_password_view_only_and_others_nothing()
        WriteToRegistry(RegistryHive.CurrentUser, KEY, "Policy", True)
        WriteToRegistry(RegistryHive.CurrentUser, KEY, "Revision", New Byte() {Asc("m"), Asc("1")})
        WriteToRegistry(RegistryHive.CurrentUser, KEY, "version", New Byte() {Asc("u"), Asc("2")})

        Assert.True(Start("m1"))
        Assert.Equal(0, access_level)
        Assert.True(Start("u2"))
        Assert.Equal(1, access_level)
        Assert.False(Start("x"))

        WriteToRegistry(RegistryHive.CurrentUser, KEY, "Policy", False)
        Assert.True(Start(""))
        Assert.Equal(0, access_level)
    End Sub

End Class
