''' <summary>
''' The master-password twin of FrmPswdChangeUser: the same window, storing the master password
''' under a value name of its own.
''' </summary>
Public Class FrmPswdChange
    Inherits FrmPswdChangeUser

    Protected Overrides ReadOnly Property Password_value_name() As String
        Get
            Return "Revision"
        End Get
    End Property

    Private Sub FrmPswdChange_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Me.Text = "Change Master Password"
        Label3.Visible = False
        Label4.Visible = False
    End Sub

End Class
