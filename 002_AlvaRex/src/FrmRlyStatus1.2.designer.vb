Partial Class FrmRlyStatus1
    Inherits System.Windows.Forms.Form

End Class
