' Fills the relay-settings form's controls from stored setting values, turning each integer mask
' into checkbox states and each stored index into a combo-box selection. Set_to_Output reads the
' IRF choice first, then outputs 1 to 4 in turn, and output 5 only when BIGPANEL is 1. Outputs 2
' to 5 each also read a second four-bit mask, a delay scaled down by 100 and an include-aux flag.
' The key_pressed field is raised to 1 before the first delay write and cleared as the last step,
' so it reads 1 throughout the later control updates.
Imports System.Windows.Forms
Partial Public Class FrmRlySettings1
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Holds 1 from the first delay write until the end of Set_to_Output and 0 afterwards, so any
	''' code of the form that reads it during those control updates sees 1.
	''' </summary>
	Dim key_pressed As Integer
	Dim d As Single

	''' <summary>
	''' Controls for the fifth output, declared WithEvents so Handles clauses can bind to their
	''' events; Set_to_Output writes them only when BIGPANEL is 1, so otherwise they keep whatever
	''' state they already hold.
	''' </summary>
	Friend WithEvents ctrOp5RecloserBlock As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5RecloserRun As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5CBFail As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5CBClose As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5EFxHigh As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5I2High As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5I2Low As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5Dmd As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5CBFP_InclAux As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5TCS As System.Windows.Forms.CheckBox
	''' <summary>
	''' Receives the stored fifth-output delay divided by 100, so a stored 250 shows as 2.5.
	''' </summary>
	Friend WithEvents ctrOp5CBFP_Dly As System.Windows.Forms.NumericUpDown
	Friend WithEvents ctrOp5Control As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5Aux2 As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5Aux1 As System.Windows.Forms.CheckBox
	''' <summary>
	''' Selected by using the stored value directly as an index, so the order of the list items must
	''' match the stored numbering.
	''' </summary>
	Friend WithEvents ctrOp5Rst As System.Windows.Forms.ComboBox
	Friend WithEvents ctrOp5Thml As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5EFHigh As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5EFLow As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5IxHigh As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5Func As System.Windows.Forms.ComboBox
	Friend WithEvents ctrOp5IHigh As System.Windows.Forms.CheckBox
	Friend WithEvents ctrOp5ILow As System.Windows.Forms.CheckBox

	''' <summary>
	''' Pushes every stored setting into its control with no checks of its own; the stored values
	''' must already fit. An out-of-range SelectedIndex or NumericUpDown value throws
	''' ArgumentOutOfRangeException and leaves all later controls unwritten. Each checkbox is set
	''' explicitly both ways, so a box left checked from an earlier load is cleared when its bit is
	''' 0.
	''' </summary>
	Private Sub Set_to_Output()
		' Reclose Function Settings
		If (IRFYesNo = 0) Then
			' An IRFYesNo of 0 selects No; any other value, not only 1, selects Yes.
			' CheckState.Checked (1) and Unchecked (0) convert to True and False for the Boolean
			' Checked property.
			ctrIRFNo.Checked = CheckState.Checked
			ctrIRFYes.Checked = CheckState.Unchecked
		Else
			ctrIRFNo.Checked = CheckState.Unchecked
			ctrIRFYes.Checked = CheckState.Checked
		End If

		' OP1 Settings
		ctrOp1Rst.SelectedIndex = Op1Rst

		' Op1Link is a bit mask tested one bit at a time. Bits 512 and 1024 have no output-1
		' control and are ignored here, as are bits from 16384 up. Example: Op1Link = 4097 (4096 +
		' 1) checks ILow and I2Low and unchecks the rest.
		If ((Op1Link And 1) <> 0) Then
			ctrOp1ILow.Checked = CheckState.Checked
		Else
			ctrOp1ILow.Checked = CheckState.Unchecked
		End If
		If ((Op1Link And 2) <> 0) Then
			ctrOp1IHigh.Checked = CheckState.Checked
		Else
			ctrOp1IHigh.Checked = CheckState.Unchecked
		End If
		If ((Op1Link And 4) <> 0) Then
			ctrOp1IxHigh.Checked = CheckState.Checked
		Else
			ctrOp1IxHigh.Checked = CheckState.Unchecked
		End If
		If ((Op1Link And 8) <> 0) Then
			ctrOp1EFLow.Checked = CheckState.Checked
		Else
			ctrOp1EFLow.Checked = CheckState.Unchecked
		End If
		If ((Op1Link And 16) <> 0) Then
			ctrOp1EFHigh.Checked = CheckState.Checked
		Else
			ctrOp1EFHigh.Checked = CheckState.Unchecked
		End If
		If ((Op1Link And 32) <> 0) Then
			ctrOp1EFxHigh.Checked = CheckState.Checked
		Else
			ctrOp1EFxHigh.Checked = CheckState.Unchecked
		End If
		If ((Op1Link And 64) <> 0) Then
			ctrOp1Thml.Checked = CheckState.Checked
		Else
			ctrOp1Thml.Checked = CheckState.Unchecked
		End If
		If ((Op1Link And 128) <> 0) Then
			ctrOp1Aux1.Checked = CheckState.Checked
		Else
			ctrOp1Aux1.Checked = CheckState.Unchecked
		End If
		If ((Op1Link And 256) <> 0) Then
			ctrOp1Aux2.Checked = CheckState.Checked
		Else
			ctrOp1Aux2.Checked = CheckState.Unchecked
		End If
		If ((Op1Link And 2048) <> 0) Then
			ctrOp1Control.Checked = CheckState.Checked
		Else
			ctrOp1Control.Checked = CheckState.Unchecked
		End If
		If ((Op1Link And 4096) <> 0) Then
			ctrOp1I2Low.Checked = CheckState.Checked
		Else
			ctrOp1I2Low.Checked = CheckState.Unchecked
		End If
		If ((Op1Link And 8192) <> 0) Then
			ctrOp1I2High.Checked = CheckState.Checked
		Else
			ctrOp1I2High.Checked = CheckState.Unchecked
		End If

		' OP2 Settings
		ctrOp2Func.SelectedIndex = Op2Func
		' Unlike output 1, outputs 2 to 5 also take a function index, and their link masks use all
		' fourteen bits from 1 to 8192.
		ctrOp2Rst.SelectedIndex = Op2Rst

		' Example: Op2Link = 2053 (2048 + 4 + 1) checks ILow, IxHigh and Control, and every other
		' output-2 link box is unchecked.
		If ((Op2Link And 1) <> 0) Then
			ctrOp2ILow.Checked = CheckState.Checked
		Else
			ctrOp2ILow.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 2) <> 0) Then
			ctrOp2IHigh.Checked = CheckState.Checked
		Else
			ctrOp2IHigh.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 4) <> 0) Then
			ctrOp2IxHigh.Checked = CheckState.Checked
		Else
			ctrOp2IxHigh.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 8) <> 0) Then
			ctrOp2EFLow.Checked = CheckState.Checked
		Else
			ctrOp2EFLow.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 16) <> 0) Then
			ctrOp2EFHigh.Checked = CheckState.Checked
		Else
			ctrOp2EFHigh.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 32) <> 0) Then
			ctrOp2EFxHigh.Checked = CheckState.Checked
		Else
			ctrOp2EFxHigh.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 64) <> 0) Then
			ctrOp2Thml.Checked = CheckState.Checked
		Else
			ctrOp2Thml.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 128) <> 0) Then
			ctrOp2Aux1.Checked = CheckState.Checked
		Else
			ctrOp2Aux1.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 256) <> 0) Then
			ctrOp2Aux2.Checked = CheckState.Checked
		Else
			ctrOp2Aux2.Checked = CheckState.Unchecked
		End If
		' Bits 512 and 1024, skipped for output 1, drive TCS and Dmd for outputs 2 to 5.
		If ((Op2Link And 512) <> 0) Then
			ctrOp2TCS.Checked = CheckState.Checked
		Else
			ctrOp2TCS.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 1024) <> 0) Then
			ctrOp2Dmd.Checked = CheckState.Checked
		Else
			ctrOp2Dmd.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 2048) <> 0) Then
			ctrOp2Control.Checked = CheckState.Checked
		Else
			ctrOp2Control.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 4096) <> 0) Then
			ctrOp2I2Low.Checked = CheckState.Checked
		Else
			ctrOp2I2Low.Checked = CheckState.Unchecked
		End If
		If ((Op2Link And 8192) <> 0) Then
			ctrOp2I2High.Checked = CheckState.Checked
		Else
			ctrOp2I2High.Checked = CheckState.Unchecked
		End If

		' Op2Link2 is a separate mask of which only the four lowest bits are read. Op2Link2 = 6 (4
		' + 2) checks CBFail and RecloserRun and unchecks CBClose and RecloserBlock.
		If ((Op2Link2 And 1) <> 0) Then
			ctrOp2CBClose.Checked = CheckState.Checked
		Else
			ctrOp2CBClose.Checked = CheckState.Unchecked
		End If
		If ((Op2Link2 And 2) <> 0) Then
			ctrOp2CBFail.Checked = CheckState.Checked
		Else
			ctrOp2CBFail.Checked = CheckState.Unchecked
		End If
		If ((Op2Link2 And 4) <> 0) Then
			ctrOp2RecloserRun.Checked = CheckState.Checked
		Else
			ctrOp2RecloserRun.Checked = CheckState.Unchecked
		End If
		If ((Op2Link2 And 8) <> 0) Then
			ctrOp2RecloserBlock.Checked = CheckState.Checked
		Else
			ctrOp2RecloserBlock.Checked = CheckState.Unchecked
		End If

		' Raised before the delay write and not lowered until the method ends, so it stays 1
		' through the remaining outputs. Setting Value raises the control's ValueChanged event
		' whenever the number changes.
		key_pressed = 1
		' The / operator divides as floating point, so the stored delay becomes a fraction: 250
		' gives 2.5 and 5 gives 0.05. The result must lie within the control's Minimum and
		' Maximum, or the assignment throws.
		ctrOp2CBFP_Dly.Value = Op2CBFP_Dly / 100

		' Only an exact 1 checks the box; unlike the mask tests, values such as 2 or -1 leave it
		' unchecked.
		If (Op2CBFP_InclAux = 1) Then
			ctrOp2CBFP_InclAux.Checked = CheckState.Checked
		Else
			ctrOp2CBFP_InclAux.Checked = CheckState.Unchecked
		End If

		' OP3 Settings
		ctrOp3Func.SelectedIndex = Op3Func
		' Output 3 repeats the output-2 mapping bit for bit, reading Op3Link, Op3Link2,
		' Op3CBFP_Dly and Op3CBFP_InclAux.
		ctrOp3Rst.SelectedIndex = Op3Rst

		If ((Op3Link And 1) <> 0) Then
			ctrOp3ILow.Checked = CheckState.Checked
		Else
			ctrOp3ILow.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 2) <> 0) Then
			ctrOp3IHigh.Checked = CheckState.Checked
		Else
			ctrOp3IHigh.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 4) <> 0) Then
			ctrOp3IxHigh.Checked = CheckState.Checked
		Else
			ctrOp3IxHigh.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 8) <> 0) Then
			ctrOp3EFLow.Checked = CheckState.Checked
		Else
			ctrOp3EFLow.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 16) <> 0) Then
			ctrOp3EFHigh.Checked = CheckState.Checked
		Else
			ctrOp3EFHigh.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 32) <> 0) Then
			ctrOp3EFxHigh.Checked = CheckState.Checked
		Else
			ctrOp3EFxHigh.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 64) <> 0) Then
			ctrOp3Thml.Checked = CheckState.Checked
		Else
			ctrOp3Thml.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 128) <> 0) Then
			ctrOp3Aux1.Checked = CheckState.Checked
		Else
			ctrOp3Aux1.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 256) <> 0) Then
			ctrOp3Aux2.Checked = CheckState.Checked
		Else
			ctrOp3Aux2.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 512) <> 0) Then
			ctrOp3TCS.Checked = CheckState.Checked
		Else
			ctrOp3TCS.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 1024) <> 0) Then
			ctrOp3Dmd.Checked = CheckState.Checked
		Else
			ctrOp3Dmd.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 2048) <> 0) Then
			ctrOp3Control.Checked = CheckState.Checked
		Else
			ctrOp3Control.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 4096) <> 0) Then
			ctrOp3I2Low.Checked = CheckState.Checked
		Else
			ctrOp3I2Low.Checked = CheckState.Unchecked
		End If
		If ((Op3Link And 8192) <> 0) Then
			ctrOp3I2High.Checked = CheckState.Checked
		Else
			ctrOp3I2High.Checked = CheckState.Unchecked
		End If

		' Same four-bit layout as Op2Link2: 1 CBClose, 2 CBFail, 4 RecloserRun, 8 RecloserBlock.
		If ((Op3Link2 And 1) <> 0) Then
			ctrOp3CBClose.Checked = CheckState.Checked
		Else
			ctrOp3CBClose.Checked = CheckState.Unchecked
		End If
		If ((Op3Link2 And 2) <> 0) Then
			ctrOp3CBFail.Checked = CheckState.Checked
		Else
			ctrOp3CBFail.Checked = CheckState.Unchecked
		End If
		If ((Op3Link2 And 4) <> 0) Then
			ctrOp3RecloserRun.Checked = CheckState.Checked
		Else
			ctrOp3RecloserRun.Checked = CheckState.Unchecked
		End If
		If ((Op3Link2 And 8) <> 0) Then
			ctrOp3RecloserBlock.Checked = CheckState.Checked
		Else
			ctrOp3RecloserBlock.Checked = CheckState.Unchecked
		End If

		' Still 1 from the output-2 block, since nothing in between clears it.
		key_pressed = 1
		' Scaled the same way as output 2, so a stored 100 shows as 1.
		ctrOp3CBFP_Dly.Value = Op3CBFP_Dly / 100

		If (Op3CBFP_InclAux = 1) Then
			ctrOp3CBFP_InclAux.Checked = CheckState.Checked
		Else
			ctrOp3CBFP_InclAux.Checked = CheckState.Unchecked
		End If

		' OP4 Settings
		ctrOp4Func.SelectedIndex = Op4Func
		' Output 4 follows the same mapping again, from the Op4 values.
		ctrOp4Rst.SelectedIndex = Op4Rst

		If ((Op4Link And 1) <> 0) Then
			ctrOp4ILow.Checked = CheckState.Checked
		Else
			ctrOp4ILow.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 2) <> 0) Then
			ctrOp4IHigh.Checked = CheckState.Checked
		Else
			ctrOp4IHigh.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 4) <> 0) Then
			ctrOp4IxHigh.Checked = CheckState.Checked
		Else
			ctrOp4IxHigh.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 8) <> 0) Then
			ctrOp4EFLow.Checked = CheckState.Checked
		Else
			ctrOp4EFLow.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 16) <> 0) Then
			ctrOp4EFHigh.Checked = CheckState.Checked
		Else
			ctrOp4EFHigh.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 32) <> 0) Then
			ctrOp4EFxHigh.Checked = CheckState.Checked
		Else
			ctrOp4EFxHigh.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 64) <> 0) Then
			ctrOp4Thml.Checked = CheckState.Checked
		Else
			ctrOp4Thml.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 128) <> 0) Then
			ctrOp4Aux1.Checked = CheckState.Checked
		Else
			ctrOp4Aux1.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 256) <> 0) Then
			ctrOp4Aux2.Checked = CheckState.Checked
		Else
			ctrOp4Aux2.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 512) <> 0) Then
			ctrOp4TCS.Checked = CheckState.Checked
		Else
			ctrOp4TCS.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 1024) <> 0) Then
			ctrOp4Dmd.Checked = CheckState.Checked
		Else
			ctrOp4Dmd.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 2048) <> 0) Then
			ctrOp4Control.Checked = CheckState.Checked
		Else
			ctrOp4Control.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 4096) <> 0) Then
			ctrOp4I2Low.Checked = CheckState.Checked
		Else
			ctrOp4I2Low.Checked = CheckState.Unchecked
		End If
		If ((Op4Link And 8192) <> 0) Then
			ctrOp4I2High.Checked = CheckState.Checked
		Else
			ctrOp4I2High.Checked = CheckState.Unchecked
		End If

		' Bits above 8 in Op4Link2 are not tested and change no control.
		If ((Op4Link2 And 1) <> 0) Then
			ctrOp4CBClose.Checked = CheckState.Checked
		Else
			ctrOp4CBClose.Checked = CheckState.Unchecked
		End If
		If ((Op4Link2 And 2) <> 0) Then
			ctrOp4CBFail.Checked = CheckState.Checked
		Else
			ctrOp4CBFail.Checked = CheckState.Unchecked
		End If
		If ((Op4Link2 And 4) <> 0) Then
			ctrOp4RecloserRun.Checked = CheckState.Checked
		Else
			ctrOp4RecloserRun.Checked = CheckState.Unchecked
		End If
		If ((Op4Link2 And 8) <> 0) Then
			ctrOp4RecloserBlock.Checked = CheckState.Checked
		Else
			ctrOp4RecloserBlock.Checked = CheckState.Unchecked
		End If

		' Still 1 from the earlier blocks.
		key_pressed = 1
		ctrOp4CBFP_Dly.Value = Op4CBFP_Dly / 100

		If (Op4CBFP_InclAux = 1) Then
			ctrOp4CBFP_InclAux.Checked = CheckState.Checked
		Else
			ctrOp4CBFP_InclAux.Checked = CheckState.Unchecked
		End If

		' OP5 Settings
		If (BIGPANEL = 1) Then
			' Only a BIGPANEL equal to 1 fills output 5. Any other value skips the whole block,
			' leaves the Op5 controls untouched, and none of Op5Func, Op5Link or the other Op5
			' values is read.
			ctrOp5Func.SelectedIndex = Op5Func
			ctrOp5Rst.SelectedIndex = Op5Rst

			' Example: Op5Link = 1536 (1024 + 512) checks TCS and Dmd and unchecks the other
			' twelve link boxes.
			If ((Op5Link And 1) <> 0) Then
				ctrOp5ILow.Checked = CheckState.Checked
			Else
				ctrOp5ILow.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 2) <> 0) Then
				ctrOp5IHigh.Checked = CheckState.Checked
			Else
				ctrOp5IHigh.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 4) <> 0) Then
				ctrOp5IxHigh.Checked = CheckState.Checked
			Else
				ctrOp5IxHigh.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 8) <> 0) Then
				ctrOp5EFLow.Checked = CheckState.Checked
			Else
				ctrOp5EFLow.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 16) <> 0) Then
				ctrOp5EFHigh.Checked = CheckState.Checked
			Else
				ctrOp5EFHigh.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 32) <> 0) Then
				ctrOp5EFxHigh.Checked = CheckState.Checked
			Else
				ctrOp5EFxHigh.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 64) <> 0) Then
				ctrOp5Thml.Checked = CheckState.Checked
			Else
				ctrOp5Thml.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 128) <> 0) Then
				ctrOp5Aux1.Checked = CheckState.Checked
			Else
				ctrOp5Aux1.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 256) <> 0) Then
				ctrOp5Aux2.Checked = CheckState.Checked
			Else
				ctrOp5Aux2.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 512) <> 0) Then
				ctrOp5TCS.Checked = CheckState.Checked
			Else
				ctrOp5TCS.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 1024) <> 0) Then
				ctrOp5Dmd.Checked = CheckState.Checked
			Else
				ctrOp5Dmd.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 2048) <> 0) Then
				ctrOp5Control.Checked = CheckState.Checked
			Else
				ctrOp5Control.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 4096) <> 0) Then
				ctrOp5I2Low.Checked = CheckState.Checked
			Else
				ctrOp5I2Low.Checked = CheckState.Unchecked
			End If
			If ((Op5Link And 8192) <> 0) Then
				ctrOp5I2High.Checked = CheckState.Checked
			Else
				ctrOp5I2High.Checked = CheckState.Unchecked
			End If

			' Second mask for output 5, read the same four-bit way as for outputs 2 to 4.
			If ((Op5Link2 And 1) <> 0) Then
				ctrOp5CBClose.Checked = CheckState.Checked
			Else
				ctrOp5CBClose.Checked = CheckState.Unchecked
			End If
			If ((Op5Link2 And 2) <> 0) Then
				ctrOp5CBFail.Checked = CheckState.Checked
			Else
				ctrOp5CBFail.Checked = CheckState.Unchecked
			End If
			If ((Op5Link2 And 4) <> 0) Then
				ctrOp5RecloserRun.Checked = CheckState.Checked
			Else
				ctrOp5RecloserRun.Checked = CheckState.Unchecked
			End If
			If ((Op5Link2 And 8) <> 0) Then
				ctrOp5RecloserBlock.Checked = CheckState.Checked
			Else
				ctrOp5RecloserBlock.Checked = CheckState.Unchecked
			End If

			key_pressed = 1
			' Written last among the delay controls, and only when the output-5 block runs.
			ctrOp5CBFP_Dly.Value = Op5CBFP_Dly / 100

			' As for the other outputs, an exact 1 is required to check the box.
			If (Op5CBFP_InclAux = 1) Then
				ctrOp5CBFP_InclAux.Checked = CheckState.Checked
			Else
				ctrOp5CBFP_InclAux.Checked = CheckState.Unchecked
			End If
		End If

		' Cleared only here, after every delay control has been written. If an earlier assignment
		' throws, this line is not reached and key_pressed stays 1.
		key_pressed = 0

	End Sub
End Class
