<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PswdOption
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ctrBtnOK = New System.Windows.Forms.Button
        Me.CtrEnableUser = New System.Windows.Forms.CheckBox
        Me.BtnSetMaster = New System.Windows.Forms.Button
        Me.BtnSetUser = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ctrAllowTrip = New System.Windows.Forms.CheckBox
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ctrBtnOK
        '
        Me.ctrBtnOK.Location = New System.Drawing.Point(198, 154)
        Me.ctrBtnOK.Name = "ctrBtnOK"
        Me.ctrBtnOK.Size = New System.Drawing.Size(81, 24)
        Me.ctrBtnOK.TabIndex = 20
        Me.ctrBtnOK.Text = "OK"
        Me.ctrBtnOK.UseVisualStyleBackColor = True
        '
        'CtrEnableUser
        '
        Me.CtrEnableUser.AutoSize = True
        Me.CtrEnableUser.Location = New System.Drawing.Point(21, 19)
        Me.CtrEnableUser.Name = "CtrEnableUser"
        Me.CtrEnableUser.Size = New System.Drawing.Size(59, 17)
        Me.CtrEnableUser.TabIndex = 23
        Me.CtrEnableUser.Text = "Enable"
        Me.CtrEnableUser.UseVisualStyleBackColor = True
        '
        'BtnSetMaster
        '
        Me.BtnSetMaster.Location = New System.Drawing.Point(22, 69)
        Me.BtnSetMaster.Name = "BtnSetMaster"
        Me.BtnSetMaster.Size = New System.Drawing.Size(81, 24)
        Me.BtnSetMaster.TabIndex = 24
        Me.BtnSetMaster.Text = "Set"
        Me.BtnSetMaster.UseVisualStyleBackColor = True
        '
        'BtnSetUser
        '
        Me.BtnSetUser.Location = New System.Drawing.Point(36, 69)
        Me.BtnSetUser.Name = "BtnSetUser"
        Me.BtnSetUser.Size = New System.Drawing.Size(81, 24)
        Me.BtnSetUser.TabIndex = 25
        Me.BtnSetUser.Text = "Set"
        Me.BtnSetUser.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.BtnSetMaster)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(117, 109)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Master Password"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ctrAllowTrip)
        Me.GroupBox2.Controls.Add(Me.CtrEnableUser)
        Me.GroupBox2.Controls.Add(Me.BtnSetUser)
        Me.GroupBox2.Location = New System.Drawing.Point(141, 12)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(138, 109)
        Me.GroupBox2.TabIndex = 27
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "User Password"
        '
        'ctrAllowTrip
        '
        Me.ctrAllowTrip.AutoSize = True
        Me.ctrAllowTrip.Location = New System.Drawing.Point(21, 42)
        Me.ctrAllowTrip.Name = "ctrAllowTrip"
        Me.ctrAllowTrip.Size = New System.Drawing.Size(112, 17)
        Me.ctrAllowTrip.TabIndex = 26
        Me.ctrAllowTrip.Text = "Allow Remote Trip"
        Me.ctrAllowTrip.UseVisualStyleBackColor = True
        '
        'ToolTip1
        '
        Me.ToolTip1.AutomaticDelay = 1000
        '
        'PswdOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(292, 190)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.ctrBtnOK)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PswdOption"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Password Option"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ctrBtnOK As System.Windows.Forms.Button
    Friend WithEvents CtrEnableUser As System.Windows.Forms.CheckBox
    Friend WithEvents BtnSetMaster As System.Windows.Forms.Button
    Friend WithEvents BtnSetUser As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ctrAllowTrip As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
