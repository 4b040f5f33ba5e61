Partial Class FrmRlySettings1
	Inherits System.Windows.Forms.Form

    Friend WithEvents GroupBox52 As System.Windows.Forms.GroupBox
    Friend WithEvents ctrLED4_Aux4 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_Input2 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_Aux3 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_tI2High As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_tEFHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_tI2Low As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_EFxHigh As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ctrLED4No and ctrLED4Yes are RadioButtons rather than a single CheckBox. The LED4 choice is
    ''' carried by which of the pair is checked, so code reading this choice has to look at both
    ''' controls.
    ''' </summary>
    Friend WithEvents ctrLED4No As System.Windows.Forms.RadioButton
    Friend WithEvents ctrLED4Yes As System.Windows.Forms.RadioButton
    Friend WithEvents ctrLED4_Input1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label232 As System.Windows.Forms.Label
    Friend WithEvents ctrLED4_tIxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_tEFxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_EFHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_tEFLow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_EFLow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_IxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_tIHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_IHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_tILow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED4_ILow As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox51 As System.Windows.Forms.GroupBox
    Friend WithEvents ctrLED3_Aux4 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_Input2 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_Aux3 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_tI2High As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_tEFHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_tI2Low As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_EFxHigh As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' ctrLED3No and ctrLED3Yes form the same Yes/No pair for LED3 as the one for LED4. Changes to
    ''' how one LED's pair is read or set should be mirrored for the other.
    ''' </summary>
    Friend WithEvents ctrLED3No As System.Windows.Forms.RadioButton
    Friend WithEvents ctrLED3Yes As System.Windows.Forms.RadioButton
    Friend WithEvents ctrLED3_Input1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label231 As System.Windows.Forms.Label
    Friend WithEvents ctrLED3_tIxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_tEFxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_EFHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_tEFLow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_EFLow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_IxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_tIHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_IHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_tILow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED3_ILow As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox50 As System.Windows.Forms.GroupBox
End Class
