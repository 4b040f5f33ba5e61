' Sets up the relay settings form when it first loads. It sets captions and tooltips, then loads
' defaults, communication settings and window settings through module routines. It then fills the
' drop-down lists for the global page, both protection groups, and the digital inputs and outputs
' with their fixed choices. It also places option controls at fixed pixel positions inside the
' input and output group boxes, sizing some boxes from label positions. Only after the lists exist
' does it run the limit check, the Set_to_* routines and ReadSettingFromRelay, and finally it
' locks writing for a user at access level 1.
Imports System.IO.Ports


Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form

#Region "Main frm"
    ''' <summary>
    ''' Runs once, on the form's Load event, before the form is first shown. Items.Add appends to a
    ''' list, so these choices only land at indices 0, 1, 2 and so on if the designer left the lists
    ''' empty; any existing entries would come before them.
    ''' </summary>
    Private Sub Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = "MK3000L Settings"
        AboutToolStripMenuItem.Text = "About AlvaRex"
        ' Attaches a hint to the second status label saying that a double click opens the
        ' communication settings.
        ToolTip1.SetToolTip(StatusLabel2, "Double click to change Communication Settings")

        ' These two calls run before defaults or any stored settings are applied, so whatever they
        ' change on the form is already in place when values are loaded. Passing Me hands the
        ' whole form to Show_spin_numbers.
        HideBigPanelSettings()
        Show_spin_numbers(Me)

        ' The two default routines are called as a pair, preparation first, and both come before
        ' communication settings are read, so defaults exist before any stored value is read or
        ' shown.
        Default_Module.prepare_default()
        Default_Module.Set_default()

        ' The read comes before the show so that Show_Comm_setting displays the values just loaded
        ' by Read_Comm_setting; swapping the two calls would display whatever was held before the
        ' read.
        Global_Module.Read_Comm_setting()
        Show_Comm_setting()

        ' Window settings are read after the communication settings and before any list below is
        ' filled.
        Read_Window_setting()

        ' Both labels start empty. Label216, Label217 and the default-check, default-write and
        ' serial-change buttons start hidden, so other code has to set Visible to True before the
        ' user can see them.
        Label216.Text = ""
        Label340.Text = ""

        Label216.Visible = False
        Label217.Visible = False
        BtnChkDefault.Visible = False
        BtnWriteDefault.Visible = False
        BtnChgSerial.Visible = False

        ' ctr_n offers two choices, "1" at index 0 and "2" at index 1.
        ctr_n.Items.Add("1")
        ctr_n.Items.Add("2")

        ' Each ctrARt...Cyc selector gets the choices 0, 1 and 2 in ascending order, so an item's
        ' index equals its text: index 0 shows "0" and index 2 shows "2". The same three items are
        ' given to cycles 4 down to 1 of every element in group 1.
        ctrARtILowCyc4_G1.Items.Add("0")
        ctrARtILowCyc4_G1.Items.Add("1")
        ctrARtILowCyc4_G1.Items.Add("2")
        ctrARtILowCyc3_G1.Items.Add("0")
        ctrARtILowCyc3_G1.Items.Add("1")
        ctrARtILowCyc3_G1.Items.Add("2")
        ctrARtILowCyc2_G1.Items.Add("0")
        ctrARtILowCyc2_G1.Items.Add("1")
        ctrARtILowCyc2_G1.Items.Add("2")
        ctrARtILowCyc1_G1.Items.Add("0")
        ctrARtILowCyc1_G1.Items.Add("1")
        ctrARtILowCyc1_G1.Items.Add("2")

        ' The IHigh cycle selectors repeat the same three-item list, filled from Cyc4 down to Cyc1
        ' like the ILow ones above.
        ctrARtIHighCyc4_G1.Items.Add("0")
        ctrARtIHighCyc4_G1.Items.Add("1")
        ctrARtIHighCyc4_G1.Items.Add("2")
        ctrARtIHighCyc3_G1.Items.Add("0")
        ctrARtIHighCyc3_G1.Items.Add("1")
        ctrARtIHighCyc3_G1.Items.Add("2")
        ctrARtIHighCyc2_G1.Items.Add("0")
        ctrARtIHighCyc2_G1.Items.Add("1")
        ctrARtIHighCyc2_G1.Items.Add("2")
        ctrARtIHighCyc1_G1.Items.Add("0")
        ctrARtIHighCyc1_G1.Items.Add("1")
        ctrARtIHighCyc1_G1.Items.Add("2")

        ' The IxHigh cycle selectors use the same list, so an index read from any of them means
        ' the same digit.
        ctrARtIxHighCyc4_G1.Items.Add("0")
        ctrARtIxHighCyc4_G1.Items.Add("1")
        ctrARtIxHighCyc4_G1.Items.Add("2")
        ctrARtIxHighCyc3_G1.Items.Add("0")
        ctrARtIxHighCyc3_G1.Items.Add("1")
        ctrARtIxHighCyc3_G1.Items.Add("2")
        ctrARtIxHighCyc2_G1.Items.Add("0")
        ctrARtIxHighCyc2_G1.Items.Add("1")
        ctrARtIxHighCyc2_G1.Items.Add("2")
        ctrARtIxHighCyc1_G1.Items.Add("0")
        ctrARtIxHighCyc1_G1.Items.Add("1")
        ctrARtIxHighCyc1_G1.Items.Add("2")

        ' The EF elements of group 1 (Low, High and xHigh) follow the same pattern, with four
        ' cycle selectors each.
        ctrARtEFLowCyc4_G1.Items.Add("0")
        ctrARtEFLowCyc4_G1.Items.Add("1")
        ctrARtEFLowCyc4_G1.Items.Add("2")
        ctrARtEFLowCyc3_G1.Items.Add("0")
        ctrARtEFLowCyc3_G1.Items.Add("1")
        ctrARtEFLowCyc3_G1.Items.Add("2")
        ctrARtEFLowCyc2_G1.Items.Add("0")
        ctrARtEFLowCyc2_G1.Items.Add("1")
        ctrARtEFLowCyc2_G1.Items.Add("2")
        ctrARtEFLowCyc1_G1.Items.Add("0")
        ctrARtEFLowCyc1_G1.Items.Add("1")
        ctrARtEFLowCyc1_G1.Items.Add("2")

        ctrARtEFHighCyc4_G1.Items.Add("0")
        ctrARtEFHighCyc4_G1.Items.Add("1")
        ctrARtEFHighCyc4_G1.Items.Add("2")
        ctrARtEFHighCyc3_G1.Items.Add("0")
        ctrARtEFHighCyc3_G1.Items.Add("1")
        ctrARtEFHighCyc3_G1.Items.Add("2")
        ctrARtEFHighCyc2_G1.Items.Add("0")
        ctrARtEFHighCyc2_G1.Items.Add("1")
        ctrARtEFHighCyc2_G1.Items.Add("2")
        ctrARtEFHighCyc1_G1.Items.Add("0")
        ctrARtEFHighCyc1_G1.Items.Add("1")
        ctrARtEFHighCyc1_G1.Items.Add("2")

        ctrARtEFxHighCyc4_G1.Items.Add("0")
        ctrARtEFxHighCyc4_G1.Items.Add("1")
        ctrARtEFxHighCyc4_G1.Items.Add("2")
        ctrARtEFxHighCyc3_G1.Items.Add("0")
        ctrARtEFxHighCyc3_G1.Items.Add("1")
        ctrARtEFxHighCyc3_G1.Items.Add("2")
        ctrARtEFxHighCyc2_G1.Items.Add("0")
        ctrARtEFxHighCyc2_G1.Items.Add("1")
        ctrARtEFxHighCyc2_G1.Items.Add("2")
        ctrARtEFxHighCyc1_G1.Items.Add("0")
        ctrARtEFxHighCyc1_G1.Items.Add("1")
        ctrARtEFxHighCyc1_G1.Items.Add("2")

        ctrARtAux1Cyc4_G1.Items.Add("0")
        ctrARtAux1Cyc4_G1.Items.Add("1")
        ctrARtAux1Cyc4_G1.Items.Add("2")
        ctrARtAux1Cyc3_G1.Items.Add("0")
        ctrARtAux1Cyc3_G1.Items.Add("1")
        ctrARtAux1Cyc3_G1.Items.Add("2")
        ctrARtAux1Cyc2_G1.Items.Add("0")
        ctrARtAux1Cyc2_G1.Items.Add("1")
        ctrARtAux1Cyc2_G1.Items.Add("2")
        ctrARtAux1Cyc1_G1.Items.Add("0")
        ctrARtAux1Cyc1_G1.Items.Add("1")
        ctrARtAux1Cyc1_G1.Items.Add("2")

        ctrARtAux2Cyc4_G1.Items.Add("0")
        ctrARtAux2Cyc4_G1.Items.Add("1")
        ctrARtAux2Cyc4_G1.Items.Add("2")
        ctrARtAux2Cyc3_G1.Items.Add("0")
        ctrARtAux2Cyc3_G1.Items.Add("1")
        ctrARtAux2Cyc3_G1.Items.Add("2")
        ctrARtAux2Cyc2_G1.Items.Add("0")
        ctrARtAux2Cyc2_G1.Items.Add("1")
        ctrARtAux2Cyc2_G1.Items.Add("2")
        ctrARtAux2Cyc1_G1.Items.Add("0")
        ctrARtAux2Cyc1_G1.Items.Add("1")
        ctrARtAux2Cyc1_G1.Items.Add("2")

        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ctrARtILowCyc4_G2.Items.Add("0")
        ' Group 2 repeats the group 1 lists control for control. A change to the choices in one
        ' group needs the same change here, or the two groups would offer different ranges for the
        ' same element.
        ctrARtILowCyc4_G2.Items.Add("1")
        ctrARtILowCyc4_G2.Items.Add("2")
        ctrARtILowCyc3_G2.Items.Add("0")
        ctrARtILowCyc3_G2.Items.Add("1")
        ctrARtILowCyc3_G2.Items.Add("2")
        ctrARtILowCyc2_G2.Items.Add("0")
        ctrARtILowCyc2_G2.Items.Add("1")
        ctrARtILowCyc2_G2.Items.Add("2")
        ctrARtILowCyc1_G2.Items.Add("0")
        ctrARtILowCyc1_G2.Items.Add("1")
        ctrARtILowCyc1_G2.Items.Add("2")

        ctrARtIHighCyc4_G2.Items.Add("0")
        ctrARtIHighCyc4_G2.Items.Add("1")
        ctrARtIHighCyc4_G2.Items.Add("2")
        ctrARtIHighCyc3_G2.Items.Add("0")
        ctrARtIHighCyc3_G2.Items.Add("1")
        ctrARtIHighCyc3_G2.Items.Add("2")
        ctrARtIHighCyc2_G2.Items.Add("0")
        ctrARtIHighCyc2_G2.Items.Add("1")
        ctrARtIHighCyc2_G2.Items.Add("2")
        ctrARtIHighCyc1_G2.Items.Add("0")
        ctrARtIHighCyc1_G2.Items.Add("1")
        ctrARtIHighCyc1_G2.Items.Add("2")

        ' The IxHigh cycle selectors of group 2 use the same 0 to 2 list as their group 1
        ' counterparts.
        ctrARtIxHighCyc4_G2.Items.Add("0")
        ctrARtIxHighCyc4_G2.Items.Add("1")
        ctrARtIxHighCyc4_G2.Items.Add("2")
        ctrARtIxHighCyc3_G2.Items.Add("0")
        ctrARtIxHighCyc3_G2.Items.Add("1")
        ctrARtIxHighCyc3_G2.Items.Add("2")
        ctrARtIxHighCyc2_G2.Items.Add("0")
        ctrARtIxHighCyc2_G2.Items.Add("1")
        ctrARtIxHighCyc2_G2.Items.Add("2")
        ctrARtIxHighCyc1_G2.Items.Add("0")
        ctrARtIxHighCyc1_G2.Items.Add("1")
        ctrARtIxHighCyc1_G2.Items.Add("2")

        ctrARtEFLowCyc4_G2.Items.Add("0")
        ctrARtEFLowCyc4_G2.Items.Add("1")
        ctrARtEFLowCyc4_G2.Items.Add("2")
        ctrARtEFLowCyc3_G2.Items.Add("0")
        ctrARtEFLowCyc3_G2.Items.Add("1")
        ctrARtEFLowCyc3_G2.Items.Add("2")
        ctrARtEFLowCyc2_G2.Items.Add("0")
        ctrARtEFLowCyc2_G2.Items.Add("1")
        ctrARtEFLowCyc2_G2.Items.Add("2")
        ctrARtEFLowCyc1_G2.Items.Add("0")
        ctrARtEFLowCyc1_G2.Items.Add("1")
        ctrARtEFLowCyc1_G2.Items.Add("2")

        ctrARtEFHighCyc4_G2.Items.Add("0")
        ctrARtEFHighCyc4_G2.Items.Add("1")
        ctrARtEFHighCyc4_G2.Items.Add("2")
        ctrARtEFHighCyc3_G2.Items.Add("0")
        ctrARtEFHighCyc3_G2.Items.Add("1")
        ctrARtEFHighCyc3_G2.Items.Add("2")
        ctrARtEFHighCyc2_G2.Items.Add("0")
        ctrARtEFHighCyc2_G2.Items.Add("1")
        ctrARtEFHighCyc2_G2.Items.Add("2")
        ctrARtEFHighCyc1_G2.Items.Add("0")
        ctrARtEFHighCyc1_G2.Items.Add("1")
        ctrARtEFHighCyc1_G2.Items.Add("2")

        ' The EFxHigh cycle selectors of group 2, again with three items each.
        ctrARtEFxHighCyc4_G2.Items.Add("0")
        ctrARtEFxHighCyc4_G2.Items.Add("1")
        ctrARtEFxHighCyc4_G2.Items.Add("2")
        ctrARtEFxHighCyc3_G2.Items.Add("0")
        ctrARtEFxHighCyc3_G2.Items.Add("1")
        ctrARtEFxHighCyc3_G2.Items.Add("2")
        ctrARtEFxHighCyc2_G2.Items.Add("0")
        ctrARtEFxHighCyc2_G2.Items.Add("1")
        ctrARtEFxHighCyc2_G2.Items.Add("2")
        ctrARtEFxHighCyc1_G2.Items.Add("0")
        ctrARtEFxHighCyc1_G2.Items.Add("1")
        ctrARtEFxHighCyc1_G2.Items.Add("2")

        ctrARtAux1Cyc4_G2.Items.Add("0")
        ctrARtAux1Cyc4_G2.Items.Add("1")
        ctrARtAux1Cyc4_G2.Items.Add("2")
        ctrARtAux1Cyc3_G2.Items.Add("0")
        ctrARtAux1Cyc3_G2.Items.Add("1")
        ctrARtAux1Cyc3_G2.Items.Add("2")
        ctrARtAux1Cyc2_G2.Items.Add("0")
        ctrARtAux1Cyc2_G2.Items.Add("1")
        ctrARtAux1Cyc2_G2.Items.Add("2")
        ctrARtAux1Cyc1_G2.Items.Add("0")
        ctrARtAux1Cyc1_G2.Items.Add("1")
        ctrARtAux1Cyc1_G2.Items.Add("2")

        ' The Aux2 selectors are the last of the group 2 cycle lists.
        ctrARtAux2Cyc4_G2.Items.Add("0")
        ctrARtAux2Cyc4_G2.Items.Add("1")
        ctrARtAux2Cyc4_G2.Items.Add("2")
        ctrARtAux2Cyc3_G2.Items.Add("0")
        ctrARtAux2Cyc3_G2.Items.Add("1")
        ctrARtAux2Cyc3_G2.Items.Add("2")
        ctrARtAux2Cyc2_G2.Items.Add("0")
        ctrARtAux2Cyc2_G2.Items.Add("1")
        ctrARtAux2Cyc2_G2.Items.Add("2")
        ctrARtAux2Cyc1_G2.Items.Add("0")
        ctrARtAux2Cyc1_G2.Items.Add("1")
        ctrARtAux2Cyc1_G2.Items.Add("2")

        ' The hint tells the user that ticking ctrSynTime writes the PC's date and time to the
        ' relay.
        ToolTip1.SetToolTip(ctrSynTime, "Check this to write PC date and time to the relay")

        ' The status bar reads Ready before the limit check, the Set_to_* routines and the relay
        ' read below have run.
        StatusLabel1.Text = "Ready"

        '===============================================================================================================
        '===============================================================================================================
        '===============================================================================================================
        'Global Setting Page
        '===============================================================================================================
        '===============================================================================================================
        '===============================================================================================================
        ctrFreq.Items.Add("50")
        ' Frequency choices are "50" at index 0 and "60" at index 1.
        ctrFreq.Items.Add("60")


        ' Date format index 0 puts the day first and index 1 puts the month first. The time format
        ' list below puts 12-hour at index 0 and 24-hour at index 1.
        ctrDateFormat.Items.Add("DD/MM/YYYY")
        ctrDateFormat.Items.Add("MM/DD/YYYY")

        ctrTimeFormat.Items.Add("12-hour")
        ctrTimeFormat.Items.Add("24-hour")

        ' The group change source is Menu (index 0) or Input (index 1). The setting group list
        ' that follows holds "1" and "2".
        ctrChangeGrp.Items.Add("Menu")
        ctrChangeGrp.Items.Add("Input")

        ctrSettingGrp.Items.Add("1")
        ctrSettingGrp.Items.Add("2")

        ' Brightness runs from Low at index 0 to High at index 2.
        ctrLCDBrightness.Items.Add("Low")
        ctrLCDBrightness.Items.Add("Medium")
        ctrLCDBrightness.Items.Add("High")

        ' ctrRstScroll puts No at index 0 and Yes at index 1.
        ctrRstScroll.Items.Add("No")
        ctrRstScroll.Items.Add("Yes")

        ctrDistRecNo.Items.Add("None")
        ' ctrDistRecNo has "None" at index 0, then options trading record count for record length,
        ' from index 1 ("6 Records x 3s") to index 5 ("1 Record x 9s").
        ctrDistRecNo.Items.Add("6 Records x 3s")
        ctrDistRecNo.Items.Add("4 Records x 4s")
        ctrDistRecNo.Items.Add("3 Records x 5s")
        ctrDistRecNo.Items.Add("2 Records x 7s")
        ctrDistRecNo.Items.Add("1 Record x 9s")

        ' The trigger list puts "On Instance" at index 0 and "On Trip" at index 1.
        ctrDistRecTrigger.Items.Add("On Instance")
        ctrDistRecTrigger.Items.Add("On Trip")

        '===============================================================================================================
        '===============================================================================================================
        '===============================================================================================================
        'Protection: Group 1
        '===============================================================================================================
        '===============================================================================================================
        '===============================================================================================================
        ctrILowDlyType_G1.Items.Add("Definite Time")
        ' The delay type puts Definite Time at index 0 and IDMT at index 1. Each IDMT curve list
        ' holds five curves, from "Normal Inverse" at index 0 to "Nrml Inverse 1.3/10" at index 4.
        ' The same pair of lists is built for ILow, EFLow and I2Low.
        ctrILowDlyType_G1.Items.Add("IDMT")

        ctrILowIDMTCurve_G1.Items.Add("Normal Inverse")
        ctrILowIDMTCurve_G1.Items.Add("Very Inverse")
        ctrILowIDMTCurve_G1.Items.Add("Extremely Inverse")
        ctrILowIDMTCurve_G1.Items.Add("Long-Time Inverse")
        ctrILowIDMTCurve_G1.Items.Add("Nrml Inverse 1.3/10")

        ' The xHigh sample options put No at index 0 and Yes at index 1, for both IxHigh and
        ' EFxHigh.
        ctrIxHighSample_G1.Items.Add("No")
        ctrIxHighSample_G1.Items.Add("Yes")

        ctrEFLowDlyType_G1.Items.Add("Definite Time")
        ctrEFLowDlyType_G1.Items.Add("IDMT")

        ctrEFLowIDMTCurve_G1.Items.Add("Normal Inverse")
        ctrEFLowIDMTCurve_G1.Items.Add("Very Inverse")
        ctrEFLowIDMTCurve_G1.Items.Add("Extremely Inverse")
        ctrEFLowIDMTCurve_G1.Items.Add("Long-Time Inverse")
        ctrEFLowIDMTCurve_G1.Items.Add("Nrml Inverse 1.3/10")

        ctrEFxHighSample_G1.Items.Add("No")
        ctrEFxHighSample_G1.Items.Add("Yes")

        ctrI2LowDlyType_G1.Items.Add("Definite Time")
        ctrI2LowDlyType_G1.Items.Add("IDMT")

        ctrI2LowIDMTCurve_G1.Items.Add("Normal Inverse")
        ctrI2LowIDMTCurve_G1.Items.Add("Very Inverse")
        ctrI2LowIDMTCurve_G1.Items.Add("Extremely Inverse")
        ctrI2LowIDMTCurve_G1.Items.Add("Long-Time Inverse")
        ctrI2LowIDMTCurve_G1.Items.Add("Nrml Inverse 1.3/10")

        '===============================================================================================================
        '===============================================================================================================
        '===============================================================================================================
        'Protection: Group 2
        '===============================================================================================================
        '===============================================================================================================
        '===============================================================================================================
        ctrILowDlyType_G2.Items.Add("Definite Time")
        ' Group 2 gets delay-type, curve and sample lists identical in content and order to group
        ' 1, so a given index means the same setting in either group.
        ctrILowDlyType_G2.Items.Add("IDMT")

        ctrILowIDMTCurve_G2.Items.Add("Normal Inverse")
        ctrILowIDMTCurve_G2.Items.Add("Very Inverse")
        ctrILowIDMTCurve_G2.Items.Add("Extremely Inverse")
        ctrILowIDMTCurve_G2.Items.Add("Long-Time Inverse")
        ctrILowIDMTCurve_G2.Items.Add("Nrml Inverse 1.3/10")

        ctrIxHighSample_G2.Items.Add("No")
        ctrIxHighSample_G2.Items.Add("Yes")

        ctrEFLowDlyType_G2.Items.Add("Definite Time")
        ctrEFLowDlyType_G2.Items.Add("IDMT")

        ctrEFLowIDMTCurve_G2.Items.Add("Normal Inverse")
        ctrEFLowIDMTCurve_G2.Items.Add("Very Inverse")
        ctrEFLowIDMTCurve_G2.Items.Add("Extremely Inverse")
        ctrEFLowIDMTCurve_G2.Items.Add("Long-Time Inverse")
        ctrEFLowIDMTCurve_G2.Items.Add("Nrml Inverse 1.3/10")

        ctrEFxHighSample_G2.Items.Add("No")
        ctrEFxHighSample_G2.Items.Add("Yes")

        ctrI2LowDlyType_G2.Items.Add("Definite Time")
        ctrI2LowDlyType_G2.Items.Add("IDMT")

        ctrI2LowIDMTCurve_G2.Items.Add("Normal Inverse")
        ctrI2LowIDMTCurve_G2.Items.Add("Very Inverse")
        ctrI2LowIDMTCurve_G2.Items.Add("Extremely Inverse")
        ctrI2LowIDMTCurve_G2.Items.Add("Long-Time Inverse")
        ctrI2LowIDMTCurve_G2.Items.Add("Nrml Inverse 1.3/10")

        '===============================================================================================================
        '===============================================================================================================
        '===============================================================================================================
        'Digital Input
        '===============================================================================================================
        '===============================================================================================================
        '===============================================================================================================
        ctrIp1Func.Items.Add("None")
        ' Each of the four inputs gets the same 14 functions in the same order. None is at index
        ' 0, Reset at 3, Blocking at 4, TCS at 5, Select Group at 6 and Local Mode at 13.
        ctrIp1Func.Items.Add("Aux 1")
        ctrIp1Func.Items.Add("Aux 2")
        ctrIp1Func.Items.Add("Reset")
        ctrIp1Func.Items.Add("Blocking")
        ctrIp1Func.Items.Add("TCS")
        ctrIp1Func.Items.Add("Select Group")
        ctrIp1Func.Items.Add("Cold Load Pick-up")
        ctrIp1Func.Items.Add("Synchronize Clock")
        ctrIp1Func.Items.Add("CB Status 52A")
        ctrIp1Func.Items.Add("Blk Autoreclose")
        ctrIp1Func.Items.Add("Control Close")
        ctrIp1Func.Items.Add("Start Dist Rcrd")
        ctrIp1Func.Items.Add("Local Mode")

        ' The input type puts Active Low at index 0 and Active High at index 1 for every input.
        ctrIp1Type.Items.Add("Active Low")
        ctrIp1Type.Items.Add("Active High")

        ' Input 2's function list keeps the order of input 1's, so a given index maps to the same
        ' function on every input.
        ctrIp2Func.Items.Add("None")
        ctrIp2Func.Items.Add("Aux 1")
        ctrIp2Func.Items.Add("Aux 2")
        ctrIp2Func.Items.Add("Reset")
        ctrIp2Func.Items.Add("Blocking")
        ctrIp2Func.Items.Add("TCS")
        ctrIp2Func.Items.Add("Select Group")
        ctrIp2Func.Items.Add("Cold Load Pick-up")
        ctrIp2Func.Items.Add("Synchronize clock")
        ctrIp2Func.Items.Add("CB Status 52A")
        ctrIp2Func.Items.Add("Blk Autoreclose")
        ctrIp2Func.Items.Add("Control Close")
        ctrIp2Func.Items.Add("Start Dist Rcrd")
        ctrIp2Func.Items.Add("Local Mode")

        ctrIp2Type.Items.Add("Active Low")
        ctrIp2Type.Items.Add("Active High")

        ctrIp3Func.Items.Add("None")
        ctrIp3Func.Items.Add("Aux 1")
        ctrIp3Func.Items.Add("Aux 2")
        ctrIp3Func.Items.Add("Reset")
        ctrIp3Func.Items.Add("Blocking")
        ctrIp3Func.Items.Add("TCS")
        ctrIp3Func.Items.Add("Select Group")
        ctrIp3Func.Items.Add("Cold Load Pick-up")
        ctrIp3Func.Items.Add("Synchronize clock")
        ctrIp3Func.Items.Add("CB Status 52A")
        ctrIp3Func.Items.Add("Blk Autoreclose")
        ctrIp3Func.Items.Add("Control Close")
        ctrIp3Func.Items.Add("Start Dist Rcrd")
        ctrIp3Func.Items.Add("Local Mode")

        ctrIp3Type.Items.Add("Active Low")
        ctrIp3Type.Items.Add("Active High")


        ctrIp4Func.Items.Add("None")
        ctrIp4Func.Items.Add("Aux 1")
        ctrIp4Func.Items.Add("Aux 2")
        ctrIp4Func.Items.Add("Reset")
        ctrIp4Func.Items.Add("Blocking")
        ctrIp4Func.Items.Add("TCS")
        ctrIp4Func.Items.Add("Select Group")
        ctrIp4Func.Items.Add("Cold Load Pick-up")
        ctrIp4Func.Items.Add("Synchronize clock")
        ctrIp4Func.Items.Add("CB Status 52A")
        ctrIp4Func.Items.Add("Blk Autoreclose")
        ctrIp4Func.Items.Add("Control Close")
        ctrIp4Func.Items.Add("Start Dist Rcrd")
        ctrIp4Func.Items.Add("Local Mode")

        ctrIp4Type.Items.Add("Active Low")
        ctrIp4Type.Items.Add("Active High")

        '===============================================================================================================
        Label104.Location = New Point(20, 112)
        ' Inside input 1's group box, the TCS delay label, box and unit label sit on one row at
        ' y=112, with the box 2 px higher at 110. The reset options and the first blocking box
        ' also start at y=112, so these option sets share the same area. The nine blocking boxes
        ' are stacked 22 px apart, from 112 to 288.
        ctrIp1TCSDly.Location = New Point(83, 110)
        Label106.Location = New Point(145, 112)

        ctrIp1RstTrip.Location = New Point(23, 112)
        ctrIp1RstThml.Location = New Point(23, 134)

        ctrIp1BlkILow.Location = New Point(23, 112)
        ctrIp1BlkIHigh.Location = New Point(23, 134)
        ctrIp1BlkIxHigh.Location = New Point(23, 156)
        ctrIp1BlkEFLow.Location = New Point(23, 178)
        ctrIp1BlkEFHigh.Location = New Point(23, 200)
        ctrIp1BlkEFxHigh.Location = New Point(23, 222)
        ctrIp1BlkThml.Location = New Point(23, 244)
        ctrIp1BlkI2Low.Location = New Point(23, 266)
        ctrIp1BlkI2High.Location = New Point(23, 288)
        ' The height comes from Label109's Y plus 220; a label at Y=90 would make the box 310 px
        ' tall.
        GroupBox23.Height = Label109.Location.Y + 220

        '===============================================================================================================
        Label105.Location = New Point(20, 112)
        ' Input 2's controls get the same coordinates as input 1's, so both boxes have an
        ' identical layout.
        ctrIp2TCSDly.Location = New Point(83, 110)
        Label108.Location = New Point(145, 112)

        ctrIp2RstTrip.Location = New Point(23, 112)
        ctrIp2RstThml.Location = New Point(23, 134)

        ctrIp2BlkILow.Location = New Point(23, 112)
        ctrIp2BlkIHigh.Location = New Point(23, 134)
        ctrIp2BlkIxHigh.Location = New Point(23, 156)
        ctrIp2BlkEFLow.Location = New Point(23, 178)
        ctrIp2BlkEFHigh.Location = New Point(23, 200)
        ctrIp2BlkEFxHigh.Location = New Point(23, 222)
        ctrIp2BlkThml.Location = New Point(23, 244)
        ctrIp2BlkI2Low.Location = New Point(23, 266)
        ctrIp2BlkI2High.Location = New Point(23, 288)
        ' The height comes from Label110's Y plus 80; a label at Y=100 gives 180 px.
        GroupBox24.Height = Label110.Location.Y + 80

        '===============================================================================================================
        Label5.Location = New Point(20, 112)
        ' Input 3 reuses the same row positions and 22 px blocking stack.
        ctrIp3TCSDly.Location = New Point(83, 110)
        Label320.Location = New Point(145, 112)

        ctrIp3RstTrip.Location = New Point(23, 112)
        ctrIp3RstThml.Location = New Point(23, 134)

        ctrIp3BlkILow.Location = New Point(23, 112)
        ctrIp3BlkIHigh.Location = New Point(23, 134)
        ctrIp3BlkIxHigh.Location = New Point(23, 156)
        ctrIp3BlkEFLow.Location = New Point(23, 178)
        ctrIp3BlkEFHigh.Location = New Point(23, 200)
        ctrIp3BlkEFxHigh.Location = New Point(23, 222)
        ctrIp3BlkThml.Location = New Point(23, 244)
        ctrIp3BlkI2Low.Location = New Point(23, 266)
        ctrIp3BlkI2High.Location = New Point(23, 288)
        GroupBox24.Height = Label321.Location.Y + 80

        '===============================================================================================================
        Label324.Location = New Point(20, 112)
        ' Input 4 reuses the same layout.
        ctrIp4TCSDly.Location = New Point(83, 110)
        Label326.Location = New Point(145, 112)

        ctrIp4RstTrip.Location = New Point(23, 112)
        ctrIp4RstThml.Location = New Point(23, 134)

        ctrIp4BlkILow.Location = New Point(23, 112)
        ctrIp4BlkIHigh.Location = New Point(23, 134)
        ctrIp4BlkIxHigh.Location = New Point(23, 156)
        ctrIp4BlkEFLow.Location = New Point(23, 178)
        ctrIp4BlkEFHigh.Location = New Point(23, 200)
        ctrIp4BlkEFxHigh.Location = New Point(23, 222)
        ctrIp4BlkThml.Location = New Point(23, 244)
        ctrIp4BlkI2Low.Location = New Point(23, 266)
        ctrIp4BlkI2High.Location = New Point(23, 288)
        GroupBox24.Height = Label327.Location.Y + 80

        '===============================================================================================================
        '===============================================================================================================
        '===============================================================================================================
        'Digital Output
        '===============================================================================================================
        '===============================================================================================================
        '===============================================================================================================
        ctrOp2Func.Items.Add("None")
        ' Outputs 2 to 5 each get None, Start/Other, Trip and CBFP at indices 0 to 3. Output 1
        ' gets no function list here, only a reset mode below.
        ctrOp2Func.Items.Add("Start/Other")
        ctrOp2Func.Items.Add("Trip")
        ctrOp2Func.Items.Add("CBFP")

        ctrOp3Func.Items.Add("None")
        ctrOp3Func.Items.Add("Start/Other")
        ctrOp3Func.Items.Add("Trip")
        ctrOp3Func.Items.Add("CBFP")

        ctrOp4Func.Items.Add("None")
        ctrOp4Func.Items.Add("Start/Other")
        ctrOp4Func.Items.Add("Trip")
        ctrOp4Func.Items.Add("CBFP")

        ctrOp5Func.Items.Add("None")
        ctrOp5Func.Items.Add("Start/Other")
        ctrOp5Func.Items.Add("Trip")
        ctrOp5Func.Items.Add("CBFP")

        ' The reset mode puts Manual at index 0 and Auto at index 1, for all five outputs.
        ctrOp1Rst.Items.Add("Manual")
        ctrOp1Rst.Items.Add("Auto")
        ctrOp2Rst.Items.Add("Manual")
        ctrOp2Rst.Items.Add("Auto")
        ctrOp3Rst.Items.Add("Manual")
        ctrOp3Rst.Items.Add("Auto")
        ctrOp4Rst.Items.Add("Manual")
        ctrOp4Rst.Items.Add("Auto")
        ctrOp5Rst.Items.Add("Manual")
        ctrOp5Rst.Items.Add("Auto")

        ' ctrLCTSec and ctrECTSec each offer the values 1 and 5.
        ctrLCTSec.Items.Add("1")
        ctrLCTSec.Items.Add("5")
        ctrECTSec.Items.Add("1")
        ctrECTSec.Items.Add("5")

        ctrOp2TCS.Location = ctrOp2Control.Location
        ' ctrOp2TCS is placed exactly on ctrOp2Control's position, so the two overlap. Adding a
        ' Size to a Point shifts it, so ctrOp2Dmd lands 23 px lower: a control at (10, 40) puts
        ' Dmd at (10, 63).
        ctrOp2Dmd.Location = ctrOp2TCS.Location + New Size(0, 23)

        Label111.Location = New Point(11, 107)
        ' The CBFP delay row has its labels at y=107 and the input box 2 px higher at 105. The
        ' include-aux option sits on the next row at y=137.
        ctrOp2CBFP_Dly.Location = New Point(63, 105)
        Label112.Location = New Point(114, 107)

        ctrOp2CBFP_InclAux.Location = New Point(15, 137)
        ' The height is Label118's Y plus 40; for example, Y=150 gives a 190 px box.
        GroupBox26.Height = Label118.Location.Y + 40

        '===============================================================================================================
        ctrOp3TCS.Location = ctrOp3Control.Location
        ' Output 3 follows output 2's pattern: TCS over Control, Dmd 23 px below, and the CBFP row
        ' at 105 to 107.
        ctrOp3Dmd.Location = ctrOp3TCS.Location + New Size(0, 23)

        Label126.Location = New Point(11, 107)
        ctrOp3CBFP_Dly.Location = New Point(63, 105)
        Label125.Location = New Point(114, 107)

        ctrOp3CBFP_InclAux.Location = New Point(15, 137)
        GroupBox27.Height = Label121.Location.Y + 40

        '===============================================================================================================
        ctrOp4TCS.Location = ctrOp4Control.Location
        ' Output 4 uses the same offsets, with its box height taken from Label124 plus 40.
        ctrOp4Dmd.Location = ctrOp4TCS.Location + New Size(0, 23)

        Label128.Location = New Point(11, 107)
        ctrOp4CBFP_Dly.Location = New Point(63, 105)
        Label127.Location = New Point(114, 107)

        ctrOp4CBFP_InclAux.Location = New Point(15, 137)
        GroupBox28.Height = Label124.Location.Y + 40

        '===============================================================================================================
        ctrOp5TCS.Location = ctrOp5Control.Location
        ' Output 5 uses the same offsets, with its box height taken from Label331 plus 40.
        ctrOp5Dmd.Location = ctrOp5TCS.Location + New Size(0, 23)

        Label329.Location = New Point(11, 107)
        ctrOp5CBFP_Dly.Location = New Point(63, 105)
        Label328.Location = New Point(114, 107)

        ctrOp5CBFP_InclAux.Location = New Point(15, 137)
        GroupBox59.Height = Label331.Location.Y + 40

        '==============================================================================================================
        check_setting_limits()

        ' The Set_to_* routines are called after every list above is filled and after
        ' check_setting_limits. Any item they select by index or text therefore already exists in
        ' its list.
        Set_to_Configuration()
        Set_to_LED()

        ' Each protection group is applied in two calls, the base routine first and its _p2
        ' routine second, with group 1 done before group 2.
        Set_to_Protection_G1()
        Set_to_Protection_G1_p2()

        Set_to_Protection_G2()
        Set_to_Protection_G2_p2()

        ' Input and output values are applied last among the local settings, after the layout code
        ' above has positioned their controls.
        Set_to_Input()
        Set_to_Output()
        ' Reading from the relay is the final setup step, so whatever it writes into the controls
        ' lands on a form whose lists and local values are already in place.
        ReadSettingFromRelay()

        ' Only access level 1 is restricted here; any other level leaves these controls as the
        ' designer set them. Disabling TabControl1 also disables every control on its tabs,
        ' because Windows Forms treats child controls of a disabled parent as disabled.
        If access_level = 1 Then
            btnWriteAllSet.Enabled = False
            btnWriteConfSet.Enabled = False
            TabControl1.Enabled = False
            btnWriteInputSet.Enabled = False
            btnWriteOutputSet.Enabled = False
            btnWriteOutputSet.Enabled = False

            btnWriteProGrp1Set.Enabled = False
            btnWriteProGrp2Set.Enabled = False

            ' At the same access level, the relay password reset menu item is disabled too.
            ResetRelayPasswordToolStripMenuItem.Enabled = False
        End If

    End Sub
#End Region
End Class
