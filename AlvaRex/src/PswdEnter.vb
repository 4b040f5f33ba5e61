Public Class PswdEnter

    Private Sub ctrBtnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrBtnCancel.Click
        keyed_in_password = "The password entering has been canceled hahaha"
        Me.Close()
    End Sub

    Private Sub ctrBtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ctrBtnOK.Click
        keyed_in_password = TextBox1.Text
        Me.Close()
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged

    End Sub

End Class
