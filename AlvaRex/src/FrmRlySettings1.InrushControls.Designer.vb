Partial Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    Friend WithEvents ctrLED5_IxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED5_tIHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED5_IHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED5_tILow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED5_ILow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_Aux4 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED7_Aux4 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED8_Aux3 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED6_Aux4 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED7_Aux3 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED5_Aux4 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED6_Aux3 As System.Windows.Forms.CheckBox
    Friend WithEvents ctrLED5_Aux3 As System.Windows.Forms.CheckBox
    Friend WithEvents BtnChkDefault As System.Windows.Forms.Button
    Friend WithEvents Label216 As System.Windows.Forms.Label
    Friend WithEvents Label340 As System.Windows.Forms.Label
    Friend WithEvents BtnChgSerial As System.Windows.Forms.Button
    Friend WithEvents BtnWriteDefault As System.Windows.Forms.Button
    Friend WithEvents GroupBox68 As System.Windows.Forms.GroupBox
    Friend WithEvents ctrInr_IEFHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrInr_I2High As System.Windows.Forms.CheckBox
    Friend WithEvents ctrInr_I2Low As System.Windows.Forms.CheckBox
    Friend WithEvents ctrInr_IEFxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents Label341 As System.Windows.Forms.Label
    Friend WithEvents Label342 As System.Windows.Forms.Label
    Friend WithEvents ctrInr_IEFLow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrInrH2Ratio As System.Windows.Forms.NumericUpDown
    Friend WithEvents ctrInr_IxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrInrtReset As System.Windows.Forms.NumericUpDown
    Friend WithEvents ctrInr_IHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrInr_ILow As System.Windows.Forms.CheckBox
    Friend WithEvents Label343 As System.Windows.Forms.Label
    Friend WithEvents Label344 As System.Windows.Forms.Label
    Friend WithEvents ctrInrBlkNo As System.Windows.Forms.RadioButton
    Friend WithEvents ctrInrBlkYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label345 As System.Windows.Forms.Label
End Class
