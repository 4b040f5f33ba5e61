' Declares part of a Windows Forms dialog's controls as Friend WithEvents fields, so Handles
' clauses anywhere in the class can bind to them and any code in the assembly can read them. The
' fields are check boxes grouped by the numbers 2 to 4, Yes/No radio pairs each set beside a
' NumericUpDown, combo boxes, panels, group boxes and labels. Because the base class is repeated
' here, every other part of this partial class must name the same base or none.
Partial Public Class FrmRlySettings1
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Assigning a new control to any WithEvents field detaches Handles-bound handlers from the old
    ''' instance and attaches them to the new one, so replacing a control keeps its handlers.
    ''' </summary>
    Friend WithEvents ctrOp2RecloserRun As System.Windows.Forms.CheckBox
    Friend WithEvents ctrOp2CBFail As System.Windows.Forms.CheckBox
    Friend WithEvents ctrOp2CBClose As System.Windows.Forms.CheckBox
    Friend WithEvents ctrOp2RecloserBlock As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' These four check boxes mirror the four declared for 2 above and the four for 3 below; a
    ''' change to one set usually needs the same change to the others.
    ''' </summary>
    Friend WithEvents ctrOp4RecloserBlock As System.Windows.Forms.CheckBox
    Friend WithEvents ctrOp4RecloserRun As System.Windows.Forms.CheckBox
    Friend WithEvents ctrOp4CBFail As System.Windows.Forms.CheckBox
    Friend WithEvents ctrOp4CBClose As System.Windows.Forms.CheckBox
    Friend WithEvents ctrOp3RecloserBlock As System.Windows.Forms.CheckBox
    Friend WithEvents ctrOp3RecloserRun As System.Windows.Forms.CheckBox
    Friend WithEvents ctrOp3CBFail As System.Windows.Forms.CheckBox
    Friend WithEvents ctrOp3CBClose As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox54 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A RadioButton clears its siblings only when they share a parent container, so each Yes/No
    ''' pair must sit in its own container or they will clear each other.
    ''' </summary>
    Friend WithEvents ctrCBOpenNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents ctrCBOpenYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label114 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown.Value is a Decimal that must lie between Minimum and Maximum (0 and 100 unless
    ''' changed); assigning 150 under the defaults throws ArgumentOutOfRangeException instead of
    ''' clamping.
    ''' </summary>
    Friend WithEvents ctrCBOpenTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents ctrCBCloseNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label237 As System.Windows.Forms.Label
    Friend WithEvents ctrCBCloseYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label238 As System.Windows.Forms.Label
    Friend WithEvents Label239 As System.Windows.Forms.Label
    Friend WithEvents ctrCBCloseTime As System.Windows.Forms.NumericUpDown
    ''' <summary>
    ''' This pair follows the same pattern as the open and close pairs: a Yes/No choice declared
    ''' just before the numeric box it sits beside.
    ''' </summary>
    Friend WithEvents ctrCBOperationNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label240 As System.Windows.Forms.Label
    Friend WithEvents ctrCBOperationYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label241 As System.Windows.Forms.Label
    Friend WithEvents ctrCBOperation As System.Windows.Forms.NumericUpDown
    Friend WithEvents ctrCBEAmpsNo As System.Windows.Forms.RadioButton
    Friend WithEvents Label242 As System.Windows.Forms.Label
    Friend WithEvents ctrCBEAmpsYes As System.Windows.Forms.RadioButton
    Friend WithEvents Label244 As System.Windows.Forms.Label
    Friend WithEvents ctrCBEAmps As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label245 As System.Windows.Forms.Label
    Friend WithEvents Label246 As System.Windows.Forms.Label
    Friend WithEvents Label247 As System.Windows.Forms.Label
    ''' <summary>
    ''' ComboBox.SelectedIndex is -1 and SelectedItem is Nothing until an item is chosen, so readers
    ''' of this box must handle that case.
    ''' </summary>
    Friend WithEvents ctr_n As System.Windows.Forms.ComboBox
    Friend WithEvents Label243 As System.Windows.Forms.Label
    ''' <summary>
    ''' The four panels are plain containers; controls placed in them move and hide with them.
    ''' </summary>
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents Label249 As System.Windows.Forms.Label
    Friend WithEvents Label248 As System.Windows.Forms.Label
    Friend WithEvents Label307 As System.Windows.Forms.Label
    Friend WithEvents Label308 As System.Windows.Forms.Label
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents Label310 As System.Windows.Forms.Label
    Friend WithEvents Label311 As System.Windows.Forms.Label
    Friend WithEvents GroupBox56 As System.Windows.Forms.GroupBox
    Friend WithEvents Label316 As System.Windows.Forms.Label
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents Label319 As System.Windows.Forms.Label
    Friend WithEvents Label315 As System.Windows.Forms.Label
    ''' <summary>
    ''' These two combo boxes follow the same SelectedIndex -1 rule as ctr_n when nothing is chosen.
    ''' </summary>
    Friend WithEvents ctrLCTSec As System.Windows.Forms.ComboBox
    Friend WithEvents ctrECTSec As System.Windows.Forms.ComboBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' CheckBox.Checked is a plain Boolean here unless ThreeState is enabled, in which case
    ''' CheckState must be read to see the indeterminate state.
    ''' </summary>
    Friend WithEvents ctrIp3BlkEFxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp3BlkI2High As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp3BlkI2Low As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp3Type As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ctrIp3BlkThml As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' The two NumericUpDown fields in the 3 group follow the same Minimum and Maximum limits as
    ''' the ones above.
    ''' </summary>
    Friend WithEvents ctrIp3AuxTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents ctrIp3RstThml As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp3TCSDly As System.Windows.Forms.NumericUpDown
    Friend WithEvents ctrIp3BlkEFHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp3BlkEFLow As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp3RstTrip As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp3BlkIxHigh As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' Along with ctrIp3Type this is one of two combo boxes in the 3 group, both read by selected
    ''' index or item.
    ''' </summary>
    Friend WithEvents ctrIp3Func As System.Windows.Forms.ComboBox
    Friend WithEvents ctrIp3BlkIHigh As System.Windows.Forms.CheckBox
    Friend WithEvents Label321 As System.Windows.Forms.Label
    Friend WithEvents ctrIp3BlkILow As System.Windows.Forms.CheckBox
    Friend WithEvents GroupBox58 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' The 4 group begins with the same three Blk check boxes that open the 3 group, in the same
    ''' order.
    ''' </summary>
    Friend WithEvents ctrIp4BlkEFxHigh As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp4BlkI2High As System.Windows.Forms.CheckBox
    Friend WithEvents ctrIp4BlkI2Low As System.Windows.Forms.CheckBox
End Class
