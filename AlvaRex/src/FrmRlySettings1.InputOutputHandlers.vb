' Event handlers for a settings form that keep numeric entry boxes and option groups consistent
' while the user edits them. Each numeric box follows the same pattern. Focus selects its leading
' text, and any key press sets the shared form-level key_pressed flag to 1. A value change calls
' VarStep with the box's stored previous value, resets DecimalPlaces from DecimalPoint, then
' stores the new value in that box's own *_old field. The function combo boxes for inputs 1 to 4
' and outputs 2 and 3 each hide every dependent control through a matching hide routine, then show
' only the controls for the chosen index and resize the enclosing group box to 40 pixels below a
' chosen control.
Imports Microsoft.VisualBasic.ControlChars
Imports System.IO.Ports
Imports Microsoft.Win32

Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets the form-wide key_pressed flag. Every KeyPress handler here writes the same value 1 and
    ''' none of them clears it, so the flag records only that some key reached one of these boxes,
    ''' not which one.
    ''' </summary>
    Private Sub ctrI2LowTMS_G1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrI2LowTMS_G1.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrI2LowTMS_G1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2LowTMS_G1.ValueChanged
        ' Order matters: VarStep receives I2LowTMS_G1_old before the last line of this handler overwrites it.
        ' Assigning I2LowTMS_G1_old first would pass the control's current Value in both arguments.
        VarStep(I2LowTMS_G1_old, ctrI2LowTMS_G1.Value, ctrI2LowTMS_G1.Increment)
        ' DecimalPoint is given the new value, and its result replaces the box's DecimalPlaces on
        ' every change. The shown precision is recomputed before the value is saved as the
        ' previous one.
        ctrI2LowTMS_G1.DecimalPlaces = DecimalPoint(ctrI2LowTMS_G1.Value)
        I2LowTMS_G1_old = ctrI2LowTMS_G1.Value
    End Sub

    ''' <summary>
    ''' Select(0, 4) on focus highlights the first four characters of the box's text so typing
    ''' overwrites them. A displayed value longer than four characters, such as 12.345, has only
    ''' 12.3 selected and keeps its trailing 45 after the typed replacement.
    ''' </summary>
    Private Sub ctrI2LowDly_G1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2LowDly_G1.GotFocus
        ctrI2LowDly_G1.Select(0, 4)
    End Sub

    Private Sub ctrI2LowDly_G1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrI2LowDly_G1.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrI2LowDly_G1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2LowDly_G1.ValueChanged
        ' VarStep sees I2LowDly_G1_old before it is reassigned below, as with I2LowTMS_G1_old above.
        VarStep(I2LowDly_G1_old, ctrI2LowDly_G1.Value, ctrI2LowDly_G1.Increment)
        ' The Increment handed to VarStep on the line above is read before DecimalPlaces is
        ' updated here. Moving this assignment above the VarStep call would change that order.
        ctrI2LowDly_G1.DecimalPlaces = DecimalPoint(ctrI2LowDly_G1.Value)
        I2LowDly_G1_old = ctrI2LowDly_G1.Value
    End Sub

    Private Sub ctrI2HighThreshold_G1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2HighThreshold_G1.GotFocus
        ctrI2HighThreshold_G1.Select(0, 4)
    End Sub

    Private Sub ctrI2HighThreshold_G1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrI2HighThreshold_G1.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrI2HighThreshold_G1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2HighThreshold_G1.ValueChanged
        ' VarStep sees I2HighThreshold_G1_old before it is reassigned below.
        VarStep(I2HighThreshold_G1_old, ctrI2HighThreshold_G1.Value, ctrI2HighThreshold_G1.Increment)
        ctrI2HighThreshold_G1.DecimalPlaces = DecimalPoint(ctrI2HighThreshold_G1.Value)
        I2HighThreshold_G1_old = ctrI2HighThreshold_G1.Value
    End Sub

    Private Sub ctrI2HighDly_G1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2HighDly_G1.GotFocus
        ctrI2HighDly_G1.Select(0, 4)
    End Sub

    Private Sub ctrI2HighDly_G1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrI2HighDly_G1.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrI2HighDly_G1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrI2HighDly_G1.ValueChanged
        ' VarStep sees I2HighDly_G1_old before it is reassigned below.
        VarStep(I2HighDly_G1_old, ctrI2HighDly_G1.Value, ctrI2HighDly_G1.Increment)
        ctrI2HighDly_G1.DecimalPlaces = DecimalPoint(ctrI2HighDly_G1.Value)
        I2HighDly_G1_old = ctrI2HighDly_G1.Value
    End Sub

    ''' <summary>
    ''' Same four-character focus selection as the other numeric boxes, applied to the thermal
    ''' threshold box.
    ''' </summary>
    Private Sub ctrThmlThreshold_G1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrThmlThreshold_G1.GotFocus
        ctrThmlThreshold_G1.Select(0, 4)
    End Sub

    Private Sub ctrThmlThreshold_G1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrThmlThreshold_G1.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrThmlThreshold_G1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrThmlThreshold_G1.ValueChanged
        ' VarStep sees ThmlThreshold_G1_old before it is reassigned below.
        VarStep(ThmlThreshold_G1_old, ctrThmlThreshold_G1.Value, ctrThmlThreshold_G1.Increment)
        ctrThmlThreshold_G1.DecimalPlaces = DecimalPoint(ctrThmlThreshold_G1.Value)
        ThmlThreshold_G1_old = ctrThmlThreshold_G1.Value
    End Sub

    ''' <summary>
    ''' These four thermal boxes have only a focus handler here. None of the KeyPress or
    ''' ValueChanged handlers in this class part is attached to them, so typing in them does not set
    ''' key_pressed through these handlers.
    ''' </summary>
    Private Sub ctrThml_T_G1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrThml_T_G1.GotFocus
        ctrThml_T_G1.Select(0, 4)
    End Sub

    Private Sub ctrThml_k_G1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrThml_k_G1.GotFocus
        ctrThml_k_G1.Select(0, 4)
    End Sub

    Private Sub ctrThml_Trip_G1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrThml_Trip_G1.GotFocus
        ctrThml_Trip_G1.Select(0, 4)
    End Sub

    Private Sub ctrThml_Alrm_G1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrThml_Alrm_G1.GotFocus
        ctrThml_Alrm_G1.Select(0, 4)
    End Sub
#Region "ctrIpFunc_SelectedIndexChanged"
    'input_1 stuff
    Private Sub ctrIp1AuxTimer_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp1AuxTimer.GotFocus
        ctrIp1AuxTimer.Select(0, 4)
    End Sub

    ''' <summary>
    ''' Keys in the input-1 auxiliary timer box raise the same shared flag as the protection setting
    ''' boxes, so the flag does not tell inputs apart from protection settings.
    ''' </summary>
    Private Sub ctrIp1AuxTimer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIp1AuxTimer.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrIp1AuxTimer_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp1AuxTimer.ValueChanged
        ' VarStep sees Ip1AuxTimer_old before it is reassigned below.
        VarStep(Ip1AuxTimer_old, ctrIp1AuxTimer.Value, ctrIp1AuxTimer.Increment)
        ctrIp1AuxTimer.DecimalPlaces = DecimalPoint(ctrIp1AuxTimer.Value)
        Ip1AuxTimer_old = ctrIp1AuxTimer.Value
    End Sub

    Private Sub ctrIp1TCSDly_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp1TCSDly.GotFocus
        ctrIp1TCSDly.Select(0, 4)
    End Sub

    Private Sub ctrIp1TCSDly_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIp1TCSDly.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrIp1TCSDly_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp1TCSDly.ValueChanged
        ' VarStep sees Ip1TCSDly_old before it is reassigned below.
        VarStep(Ip1TCSDly_old, ctrIp1TCSDly.Value, ctrIp1TCSDly.Increment)
        ctrIp1TCSDly.DecimalPlaces = DecimalPoint(ctrIp1TCSDly.Value)
        Ip1TCSDly_old = ctrIp1TCSDly.Value
    End Sub

    'end input_1 stuff
    'input_2 stuff
    Private Sub ctrIp2AuxTimer_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp2AuxTimer.GotFocus
        ctrIp2AuxTimer.Select(0, 4)
    End Sub

    Private Sub ctrIp2AuxTimer_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIp2AuxTimer.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrIp2AuxTimer_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp2AuxTimer.ValueChanged
        ' VarStep sees Ip2AuxTimer_old before it is reassigned below.
        VarStep(Ip2AuxTimer_old, ctrIp2AuxTimer.Value, ctrIp2AuxTimer.Increment)
        ctrIp2AuxTimer.DecimalPlaces = DecimalPoint(ctrIp2AuxTimer.Value)
        Ip2AuxTimer_old = ctrIp2AuxTimer.Value
    End Sub

    Private Sub ctrIp2TCSDly_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp2TCSDly.GotFocus
        ctrIp2TCSDly.Select(0, 4)
    End Sub

    Private Sub ctrIp2TCSDly_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrIp2TCSDly.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrIp2TCSDly_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp2TCSDly.ValueChanged
        ' VarStep sees Ip2TCSDly_old before it is reassigned below.
        VarStep(Ip2TCSDly_old, ctrIp2TCSDly.Value, ctrIp2TCSDly.Increment)
        ctrIp2TCSDly.DecimalPlaces = DecimalPoint(ctrIp2TCSDly.Value)
        Ip2TCSDly_old = ctrIp2TCSDly.Value
    End Sub

    'end input 2 stuff
    Private Sub ctrIp1Func_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp1Func.SelectedIndexChanged
        ' SelectedIndex chooses which input-1 options are shown: 1 or 2 the auxiliary timer with
        ' its two labels, 3 the two reset controls, 4 the nine block controls, and 5 the TCS
        ' delay. Index 0, -1 when nothing is selected, and any index above 5 fall to Case Else and
        ' show nothing.
        Select Case ctrIp1Func.SelectedIndex
            Case 1, 2 'Recloser Start, Recloser Start/Block
                ' Hiding everything first is what clears controls left visible by the previous
                ' choice. Switching from Block to TCS without it would leave all nine block
                ' controls showing.
                ctrIp1_Invisible_all()
                Label102.Visible = True
                ctrIp1AuxTimer.Visible = True
                Label99.Visible = True
                'adjust box height
                GroupBox23.Height = Label99.Location.Y + 40
            Case 3 'Reset Trip and Thml
                ctrIp1_Invisible_all()
                ctrIp1RstTrip.Visible = True
                ctrIp1RstThml.Visible = True
                'adjust box height
                GroupBox23.Height = ctrIp1RstThml.Location.Y + 40
            Case 4 'Block 
                ctrIp1_Invisible_all()
                ctrIp1BlkILow.Visible = True
                ctrIp1BlkIHigh.Visible = True
                ctrIp1BlkIxHigh.Visible = True
                ctrIp1BlkEFLow.Visible = True
                ctrIp1BlkEFHigh.Visible = True
                ctrIp1BlkEFxHigh.Visible = True
                ctrIp1BlkThml.Visible = True
                ctrIp1BlkI2Low.Visible = True
                ctrIp1BlkI2High.Visible = True
                'adjust box height
                GroupBox23.Height = ctrIp1BlkI2High.Location.Y + 40
            Case 5 'TCS
                ctrIp1_Invisible_all()
                Label104.Visible = True
                ctrIp1TCSDly.Visible = True
                ' Label106 is set hidden here, as ctrIp1_Invisible_all already leaves it, yet the
                ' height on the next line is still measured from it. A hidden control keeps its
                ' Location, so that height does not depend on its visibility.
                Label106.Visible = False
                'adjust box height
                GroupBox23.Height = Label106.Location.Y + 40
            Case Else 'None
                ctrIp1_Invisible_all()
                'adjust box height
                GroupBox23.Height = Label186.Location.Y + 40
        End Select
    End Sub

    ''' <summary>
    ''' Hides all seventeen input-1 dependent controls: four labels, the timer and TCS boxes, two
    ''' reset and nine block controls. Every case above calls it before showing its own subset, so a
    ''' control added to a case must also be hidden here or it stays visible after the selection
    ''' changes.
    ''' </summary>
    Private Sub ctrIp1_Invisible_all() 'Hides all invisible default
        Label102.Visible = False
        ctrIp1AuxTimer.Visible = False
        Label99.Visible = False
        Label104.Visible = False
        ctrIp1TCSDly.Visible = False
        Label106.Visible = False
        ctrIp1RstTrip.Visible = False
        ctrIp1RstThml.Visible = False
        ctrIp1BlkILow.Visible = False
        ctrIp1BlkIHigh.Visible = False
        ctrIp1BlkIxHigh.Visible = False
        ctrIp1BlkEFLow.Visible = False
        ctrIp1BlkEFHigh.Visible = False
        ctrIp1BlkEFxHigh.Visible = False
        ctrIp1BlkThml.Visible = False
        ctrIp1BlkI2Low.Visible = False
        ctrIp1BlkI2High.Visible = False
    End Sub

    ''' <summary>
    ''' Same index mapping and hide-then-show order as input 1, applied to the input-2 controls and
    ''' GroupBox24, with Label188 giving the collapsed height.
    ''' </summary>
    Private Sub ctrIp2Func_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp2Func.SelectedIndexChanged
        Select Case ctrIp2Func.SelectedIndex
            Case 1, 2 'Recloser Start, Recloser Start/Block
                ctrIp2_invisible_all()
                Label103.Visible = True
                ctrIp2AuxTimer.Visible = True
                Label107.Visible = True
                'adjust box height
                GroupBox24.Height = Label107.Location.Y + 40
            Case 3 'Reset Trip and Thml
                ctrIp2_invisible_all()
                ctrIp2RstTrip.Visible = True
                ctrIp2RstThml.Visible = True
                'adjust box height
                GroupBox24.Height = ctrIp2RstThml.Location.Y + 40
            Case 4 'Block 
                ctrIp2_invisible_all()
                ctrIp2BlkILow.Visible = True
                ctrIp2BlkIHigh.Visible = True
                ctrIp2BlkIxHigh.Visible = True
                ctrIp2BlkEFLow.Visible = True
                ctrIp2BlkEFHigh.Visible = True
                ctrIp2BlkEFxHigh.Visible = True
                ctrIp2BlkThml.Visible = True
                ctrIp2BlkI2Low.Visible = True
                ctrIp2BlkI2High.Visible = True
                'adjust box height
                GroupBox24.Height = ctrIp2BlkI2High.Location.Y + 40
            Case 5 'TCS
                ctrIp2_invisible_all()
                Label105.Visible = True
                ctrIp2TCSDly.Visible = True
                ' As with input 1, Label108 stays hidden and only supplies the Y position used for
                ' GroupBox24's height.
                Label108.Visible = False
                'adjust box height
                GroupBox24.Height = Label108.Location.Y + 40
            Case Else 'None
                ctrIp2_invisible_all()
                'adjust box height
                GroupBox24.Height = Label188.Location.Y + 40
        End Select
    End Sub

    ''' <summary>
    ''' Hides the same seventeen kinds of controls as ctrIp1_Invisible_all, for input 2. The four
    ''' labels are listed in a different order, but the set matches the one the input-2 cases show.
    ''' </summary>
    Private Sub ctrIp2_invisible_all() 'Hides all invisible default
        Label105.Visible = False
        ctrIp2AuxTimer.Visible = False
        Label108.Visible = False
        Label103.Visible = False
        ctrIp2TCSDly.Visible = False
        Label107.Visible = False
        ctrIp2RstTrip.Visible = False
        ctrIp2RstThml.Visible = False
        ctrIp2BlkILow.Visible = False
        ctrIp2BlkIHigh.Visible = False
        ctrIp2BlkIxHigh.Visible = False
        ctrIp2BlkEFLow.Visible = False
        ctrIp2BlkEFHigh.Visible = False
        ctrIp2BlkEFxHigh.Visible = False
        ctrIp2BlkThml.Visible = False
        ctrIp2BlkI2Low.Visible = False
        ctrIp2BlkI2High.Visible = False
    End Sub

    ''' <summary>
    ''' Input 3 repeats the input-1 mapping on its own controls, resizing GroupBox1 and collapsing
    ''' it to Label1's position for index 0, -1 or anything above 5.
    ''' </summary>
    Private Sub ctrIp3Func_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp3Func.SelectedIndexChanged
        Select Case ctrIp3Func.SelectedIndex
            Case 1, 2 'Recloser Start, Recloser Start/Block
                ctrIp3_invisible_all()
                Label2.Visible = True
                ctrIp3AuxTimer.Visible = True
                Label6.Visible = True
                'adjust box height
                GroupBox1.Height = Label6.Location.Y + 40
            Case 3 'Reset Trip and Thml
                ctrIp3_invisible_all()
                ctrIp3RstTrip.Visible = True
                ctrIp3RstThml.Visible = True
                'adjust box height
                GroupBox1.Height = ctrIp3RstThml.Location.Y + 40
            Case 4 'Block 
                ctrIp3_invisible_all()
                ctrIp3BlkILow.Visible = True
                ctrIp3BlkIHigh.Visible = True
                ctrIp3BlkIxHigh.Visible = True
                ctrIp3BlkEFLow.Visible = True
                ctrIp3BlkEFHigh.Visible = True
                ctrIp3BlkEFxHigh.Visible = True
                ctrIp3BlkThml.Visible = True
                ctrIp3BlkI2Low.Visible = True
                ctrIp3BlkI2High.Visible = True
                'adjust box height
                GroupBox1.Height = ctrIp3BlkI2High.Location.Y + 40
            Case 5 'TCS
                ctrIp3_invisible_all()
                Label5.Visible = True
                ctrIp3TCSDly.Visible = True
                ' Label320 stays hidden and serves only as the height reference for GroupBox1 in
                ' the TCS case.
                Label320.Visible = False
                'adjust box height
                GroupBox1.Height = Label320.Location.Y + 40
            Case Else 'None
                ctrIp3_invisible_all()
                'adjust box height
                GroupBox1.Height = Label1.Location.Y + 40
        End Select
    End Sub

    ''' <summary>
    ''' Input-3 hide routine; it must cover every control the input-3 cases make visible, or that
    ''' control survives a change of selection.
    ''' </summary>
    Private Sub ctrIp3_invisible_all() 'Hides all invisible default
        Label5.Visible = False
        ctrIp3AuxTimer.Visible = False
        Label320.Visible = False
        Label2.Visible = False
        ctrIp3TCSDly.Visible = False
        Label6.Visible = False
        ctrIp3RstTrip.Visible = False
        ctrIp3RstThml.Visible = False
        ctrIp3BlkILow.Visible = False
        ctrIp3BlkIHigh.Visible = False
        ctrIp3BlkIxHigh.Visible = False
        ctrIp3BlkEFLow.Visible = False
        ctrIp3BlkEFHigh.Visible = False
        ctrIp3BlkEFxHigh.Visible = False
        ctrIp3BlkThml.Visible = False
        ctrIp3BlkI2Low.Visible = False
        ctrIp3BlkI2High.Visible = False
    End Sub

    ''' <summary>
    ''' Input 4 repeats the same mapping on its controls and GroupBox58, with Label322 as the
    ''' collapsed-height reference.
    ''' </summary>
    Private Sub ctrIp4Func_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrIp4Func.SelectedIndexChanged
        Select Case ctrIp4Func.SelectedIndex
            Case 1, 2 'Recloser Start, Recloser Start/Block
                ctrIp4_invisible_all()
                Label323.Visible = True
                ctrIp4AuxTimer.Visible = True
                Label325.Visible = True
                'adjust box height
                GroupBox58.Height = Label325.Location.Y + 40
            Case 3 'Reset Trip and Thml
                ctrIp4_invisible_all()
                ctrIp4RstTrip.Visible = True
                ctrIp4RstThml.Visible = True
                'adjust box height
                GroupBox58.Height = ctrIp4RstThml.Location.Y + 40
            Case 4 'Block 
                ctrIp4_invisible_all()
                ctrIp4BlkILow.Visible = True
                ctrIp4BlkIHigh.Visible = True
                ctrIp4BlkIxHigh.Visible = True
                ctrIp4BlkEFLow.Visible = True
                ctrIp4BlkEFHigh.Visible = True
                ctrIp4BlkEFxHigh.Visible = True
                ctrIp4BlkThml.Visible = True
                ctrIp4BlkI2Low.Visible = True
                ctrIp4BlkI2High.Visible = True
                'adjust box height
                GroupBox58.Height = ctrIp4BlkI2High.Location.Y + 40
            Case 5 'TCS
                ctrIp4_invisible_all()
                Label324.Visible = True
                ctrIp4TCSDly.Visible = True
                Label326.Visible = False
                'adjust box height
                GroupBox58.Height = Label326.Location.Y + 40
            Case Else 'None
                ctrIp4_invisible_all()
                'adjust box height
                GroupBox58.Height = Label322.Location.Y + 40
        End Select
    End Sub

    ''' <summary>
    ''' Input-4 hide routine, called first in every input-4 case.
    ''' </summary>
    Private Sub ctrIp4_invisible_all() 'Hides all invisible default
        Label324.Visible = False
        ctrIp4AuxTimer.Visible = False
        Label326.Visible = False
        Label323.Visible = False
        ctrIp4TCSDly.Visible = False
        Label325.Visible = False
        ctrIp4RstTrip.Visible = False
        ctrIp4RstThml.Visible = False
        ctrIp4BlkILow.Visible = False
        ctrIp4BlkIHigh.Visible = False
        ctrIp4BlkIxHigh.Visible = False
        ctrIp4BlkEFLow.Visible = False
        ctrIp4BlkEFHigh.Visible = False
        ctrIp4BlkEFxHigh.Visible = False
        ctrIp4BlkThml.Visible = False
        ctrIp4BlkI2Low.Visible = False
        ctrIp4BlkI2High.Visible = False
    End Sub
#End Region
#Region "Output Stuff"
    ''' <summary>
    ''' Output 2 handles only indices 0 to 3 and has no Case Else. A SelectedIndex of -1 or above 3
    ''' leaves both visibility and the GroupBox26 height as they were, while index 0 hides
    ''' everything and collapses the box to Label118.
    ''' </summary>
    Private Sub ctrOp2Func_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrOp2Func.SelectedIndexChanged
        Select Case ctrOp2Func.SelectedIndex
            Case 0 'Dis
                ctrOp2_Invisible_all()
                'adjust box height
                GroupBox26.Height = Label118.Location.Y + 40
            Case 1 'Start
                ctrOp2_Invisible_all()
                ' These three texts are overwritten by ctrOp2_Start_Text at the end of this case,
                ' so the captions finally shown are "Aux 1 Alarm", "Aux 2 Alarm" and "Thermal OL
                ' Alarm".
                ctrOp2Aux1.Text = "Aux 1 (Alarm)"
                ctrOp2Aux2.Text = "Aux 2 (Alarm)"
                ctrOp2Thml.Text = "Thermal OL (Alarm)"
                ' Start shows the thirteen shared controls, then adds TCS, demand, CB close, CB
                ' fail and the two recloser controls on top of them.
                ctrOp2_Visible_some()
                ctrOp2TCS.Visible = True
                ctrOp2Dmd.Visible = True
                'adjust box height
                GroupBox26.Height = ctrOp2Dmd.Location.Y + 40
                ctrOp2CBClose.Visible = True
                ctrOp2CBFail.Visible = True
                ctrOp2RecloserBlock.Visible = True
                ctrOp2RecloserRun.Visible = True
                ctrOp2_Start_Text()
            Case 2 'Trip
                ctrOp2_Invisible_all()
                ' ctrOp2_Trip_Text later sets Aux 1 and Aux 2 to "tAux 1" and "tAux 2". Of these
                ' three texts only "Thermal OL" survives, and it matches what Trip_Text writes.
                ctrOp2Aux1.Text = "Aux 1"
                ctrOp2Aux2.Text = "Aux 2"
                ctrOp2Thml.Text = "Thermal OL"
                ctrOp2_Visible_some()
                ctrOp2Control.Visible = True
                'adjust box height
                GroupBox26.Height = ctrOp2Control.Location.Y + 40
                ctrOp2_Trip_Text()
            ' CBFP shows only the reset control, the delay box and the include-aux option with
            ' their labels. The fault and auxiliary controls stay hidden from the earlier call.
            Case 3 'CBFP
                ctrOp2_Invisible_all()
                Label117.Visible = True
                ctrOp2Rst.Visible = True
                Label111.Visible = True
                ctrOp2CBFP_Dly.Visible = True
                Label112.Visible = True
                ctrOp2CBFP_InclAux.Visible = True
                'adjust box height
                GroupBox26.Height = ctrOp2CBFP_InclAux.Location.Y + 40
        End Select
    End Sub

    ''' <summary>
    ''' Hides all twenty-four output-2 controls that any case can show. The Start, Trip and CBFP
    ''' cases each rely on it to clear the previous case's extra controls.
    ''' </summary>
    Private Sub ctrOp2_Invisible_all() 'Hides all invisible default
        Label117.Visible = False
        ctrOp2Rst.Visible = False
        ctrOp2ILow.Visible = False
        ctrOp2IHigh.Visible = False
        ctrOp2IxHigh.Visible = False
        ctrOp2EFLow.Visible = False
        ctrOp2EFHigh.Visible = False
        ctrOp2EFxHigh.Visible = False
        ctrOp2Thml.Visible = False
        ctrOp2Aux1.Visible = False
        ctrOp2Aux2.Visible = False
        ctrOp2Control.Visible = False
        ctrOp2TCS.Visible = False
        ctrOp2Dmd.Visible = False
        Label111.Visible = False
        ctrOp2CBFP_Dly.Visible = False
        Label112.Visible = False
        ctrOp2CBFP_InclAux.Visible = False
        ctrOp2I2Low.Visible = False
        ctrOp2I2High.Visible = False
        ctrOp2CBClose.Visible = False
        ctrOp2CBFail.Visible = False
        ctrOp2RecloserBlock.Visible = False
        ctrOp2RecloserRun.Visible = False
    End Sub

    ''' <summary>
    ''' Sets pickup captions without the t prefix. It is called last in the Start case, so its Thml,
    ''' Aux 1 and Aux 2 texts replace the ones set earlier in that case.
    ''' </summary>
    Private Sub ctrOp2_Start_Text() 'sets faults to standard pickup text
        ctrOp2ILow.Text = "I>"
        ctrOp2IHigh.Text = "I>>"
        ctrOp2IxHigh.Text = "I>>>"
        ctrOp2EFLow.Text = "Io>"
        ctrOp2EFHigh.Text = "Io>>"
        ctrOp2EFxHigh.Text = "Io>>>"
        ctrOp2Thml.Text = "Thermal OL Alarm"
        ctrOp2Aux1.Text = "Aux 1 Alarm"
        ctrOp2Aux2.Text = "Aux 2 Alarm"
        ctrOp2I2Low.Text = "I2>"
        ctrOp2I2High.Text = "I2>>"
    End Sub

    ''' <summary>
    ''' Covers the same eleven controls as ctrOp2_Start_Text, each given t-prefixed text except the
    ''' thermal control, whose caption has no prefix.
    ''' </summary>
    Private Sub ctrOp2_Trip_Text() 'sets faults to tripping default
        ctrOp2ILow.Text = "tI>"
        ctrOp2IHigh.Text = "tI>>"
        ctrOp2IxHigh.Text = "tI>>>"
        ctrOp2EFLow.Text = "tIo>"
        ctrOp2EFHigh.Text = "tIo>>"
        ctrOp2EFxHigh.Text = "tIo>>>"
        ctrOp2Thml.Text = "Thermal OL"
        ctrOp2Aux1.Text = "tAux 1"
        ctrOp2Aux2.Text = "tAux 2"
        ctrOp2I2Low.Text = "tI2>"
        ctrOp2I2High.Text = "tI2>>"
    End Sub

    ''' <summary>
    ''' Shows the thirteen controls common to Start and Trip but sets no text. The caller's later
    ''' Start_Text or Trip_Text call decides their captions.
    ''' </summary>
    Private Sub ctrOp2_Visible_some() 'triggers faults and Rst visible
        Label117.Visible = True
        ctrOp2Rst.Visible = True
        ctrOp2ILow.Visible = True
        ctrOp2IHigh.Visible = True
        ctrOp2IxHigh.Visible = True
        ctrOp2EFLow.Visible = True
        ctrOp2EFHigh.Visible = True
        ctrOp2EFxHigh.Visible = True
        ctrOp2Thml.Visible = True
        ctrOp2Aux1.Visible = True
        ctrOp2Aux2.Visible = True
        ctrOp2I2Low.Visible = True
        ctrOp2I2High.Visible = True
    End Sub

    'Output_2_CBFP_Dly
    Private Sub ctrOp2CBFP_Dly_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrOp2CBFP_Dly.GotFocus
        ctrOp2CBFP_Dly.Select(0, 4)
    End Sub

    Private Sub ctrOp2CBFP_Dly_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrOp2CBFP_Dly.KeyPress
        key_pressed = 1
    End Sub

    Private Sub ctrOp2CBFP_Dly_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrOp2CBFP_Dly.ValueChanged
        ' As in the protection boxes, Op2CBFP_Dly_old is passed to VarStep before it is
        ' overwritten at the end, so VarStep receives the previous and the new delay as distinct
        ' values.
        VarStep(Op2CBFP_Dly_old, ctrOp2CBFP_Dly.Value, ctrOp2CBFP_Dly.Increment)
        ctrOp2CBFP_Dly.DecimalPlaces = DecimalPoint(ctrOp2CBFP_Dly.Value)
        Op2CBFP_Dly_old = ctrOp2CBFP_Dly.Value
    End Sub
    ''' <summary>
    ''' Output 3 uses the same index mapping as output 2 on its own controls, resizing GroupBox27
    ''' and collapsing it to Label121 for index 0. Indices outside 0 to 3 change nothing.
    ''' </summary>
    Private Sub ctrOp3Func_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrOp3Func.SelectedIndexChanged
        Select Case ctrOp3Func.SelectedIndex
            Case 0 'Dis
                ctrOp3_Invisible_all()
                'adjust box height
                GroupBox27.Height = Label121.Location.Y + 40
            Case 1 'Start
                ctrOp3_Invisible_all()
                ' As in output 2, ctrOp3_Start_Text at the end of this case replaces these three
                ' captions with its own Alarm texts.
                ctrOp3Aux1.Text = "Aux 1 (Alarm)"
                ctrOp3Aux2.Text = "Aux 2 (Alarm)"
                ctrOp3Thml.Text = "Thermal OL (Alarm)"
                ctrOp3_Visible_some()
                ctrOp3TCS.Visible = True
                ctrOp3Dmd.Visible = True
                'adjust box height
                GroupBox27.Height = ctrOp3Dmd.Location.Y + 40
                ctrOp3CBClose.Visible = True
                ctrOp3CBFail.Visible = True
                ctrOp3RecloserBlock.Visible = True
                ctrOp3RecloserRun.Visible = True
                ctrOp3_Start_Text()
            Case 2 'Trip
                ctrOp3_Invisible_all()
                ' ctrOp3_Trip_Text later replaces the two Aux captions with their t-prefixed
                ' forms, and writes the same thermal caption.
                ctrOp3Aux1.Text = "Aux 1"
                ctrOp3Aux2.Text = "Aux 2"
                ctrOp3Thml.Text = "Thermal OL"
                ctrOp3_Visible_some()
                ctrOp3Control.Visible = True
                'adjust box height
                GroupBox27.Height = ctrOp3Control.Location.Y + 40
                ctrOp3_Trip_Text()
            Case 3 'CBFP
                ctrOp3_Invisible_all()
                Label120.Visible = True
                ctrOp3Rst.Visible = True
                Label126.Visible = True
                ctrOp3CBFP_Dly.Visible = True
                Label125.Visible = True
                ctrOp3CBFP_InclAux.Visible = True
                'adjust box height
                GroupBox27.Height = ctrOp3CBFP_InclAux.Location.Y + 40
        End Select
    End Sub
    ''' <summary>
    ''' Hides all twenty-four output-3 controls; every output-3 case calls it before showing its own
    ''' set.
    ''' </summary>
    Private Sub ctrOp3_Invisible_all() 'Hides all invisible default
        Label120.Visible = False
        ctrOp3Rst.Visible = False
        ctrOp3ILow.Visible = False
        ctrOp3IHigh.Visible = False
        ctrOp3IxHigh.Visible = False
        ctrOp3EFLow.Visible = False
        ctrOp3EFHigh.Visible = False
        ctrOp3EFxHigh.Visible = False
        ctrOp3Thml.Visible = False
        ctrOp3Aux1.Visible = False
        ctrOp3Aux2.Visible = False
        ctrOp3Control.Visible = False
        ctrOp3TCS.Visible = False
        ctrOp3Dmd.Visible = False
        Label126.Visible = False
        ctrOp3CBFP_Dly.Visible = False
        Label125.Visible = False
        ctrOp3CBFP_InclAux.Visible = False
        ctrOp3I2Low.Visible = False
        ctrOp3I2High.Visible = False
        ctrOp3CBClose.Visible = False
        ctrOp3CBFail.Visible = False
        ctrOp3RecloserBlock.Visible = False
        ctrOp3RecloserRun.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the thirteen controls shared by the output-3 Start and Trip cases without touching
    ''' their captions.
    ''' </summary>
    Private Sub ctrOp3_Visible_some() 'triggers faults and Rst visible
        Label120.Visible = True
        ctrOp3Rst.Visible = True
        ctrOp3ILow.Visible = True
        ctrOp3IHigh.Visible = True
        ctrOp3IxHigh.Visible = True
        ctrOp3EFLow.Visible = True
        ctrOp3EFHigh.Visible = True
        ctrOp3EFxHigh.Visible = True
        ctrOp3Thml.Visible = True
        ctrOp3Aux1.Visible = True
        ctrOp3Aux2.Visible = True
        ctrOp3I2Low.Visible = True
        ctrOp3I2High.Visible = True
    End Sub
    ''' <summary>
    ''' Pickup captions for output 3, called last in its Start case so they win over the captions
    ''' set earlier there.
    ''' </summary>
    Private Sub ctrOp3_Start_Text() 'sets faults to standard pickup text
        ctrOp3ILow.Text = "I>"
        ctrOp3IHigh.Text = "I>>"
        ctrOp3IxHigh.Text = "I>>>"
        ctrOp3EFLow.Text = "Io>"
        ctrOp3EFHigh.Text = "Io>>"
        ctrOp3EFxHigh.Text = "Io>>>"
        ctrOp3Thml.Text = "Thermal OL Alarm"
        ctrOp3Aux1.Text = "Aux 1 Alarm"
        ctrOp3Aux2.Text = "Aux 2 Alarm"
        ctrOp3I2Low.Text = "I2>"
        ctrOp3I2High.Text = "I2>>"
    End Sub
    ''' <summary>
    ''' Trip captions for output 3, called last in its Trip case.
    ''' </summary>
    Private Sub ctrOp3_Trip_Text() 'sets faults to tripping default
        ctrOp3ILow.Text = "tI>"
        ctrOp3IHigh.Text = "tI>>"
        ctrOp3IxHigh.Text = "tI>>>"
        ctrOp3EFLow.Text = "tIo>"
        ctrOp3EFHigh.Text = "tIo>>"
        ctrOp3EFxHigh.Text = "tIo>>>"
        ctrOp3Thml.Text = "Thermal OL"
        ctrOp3Aux1.Text = "tAux 1"
        ctrOp3Aux2.Text = "tAux 2"
        ctrOp3I2Low.Text = "tI2>"
        ctrOp3I2High.Text = "tI2>>"
    End Sub

    'Output_3_CBFP_Dly
    Private Sub ctrOp3CBFP_Dly_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ctrOp3CBFP_Dly.GotFocus
        ' The output-3 delay box gets the same four-character focus selection as the output-2
        ' delay box.
        ctrOp3CBFP_Dly.Select(0, 4)
    End Sub

    ''' <summary>
    ''' Sets the shared key_pressed flag for output 3's delay box, like every other KeyPress handler
    ''' here.
    ''' </summary>
    Private Sub ctrOp3CBFP_Dly_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ctrOp3CBFP_Dly.KeyPress
        key_pressed = 1
    End Sub

#End Region
End Class
